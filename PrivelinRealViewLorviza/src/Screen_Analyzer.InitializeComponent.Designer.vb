Partial Class Screen_Analyzer
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents HmiLabel1 As Privelin.Realview.HMIControls.HMILabel
    Private components As System.ComponentModel.Container
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents HmiLabel3 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents HmiLabel2 As Privelin.Realview.HMIControls.HMILabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel1 As Privelin.Realview.HMIControls.HMIMultiStateLabel

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim HmiLabelStateDefinition1 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition2 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition3 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition4 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition5 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition6 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition7 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition8 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition9 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition10 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition11 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition12 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition13 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition14 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition15 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition16 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition17 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition18 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition19 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition20 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition21 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition22 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition23 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition24 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition25 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition26 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition27 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition28 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition29 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition30 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition31 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition32 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition33 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition34 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition35 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition36 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition37 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition38 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition39 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition40 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition41 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition42 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition43 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition44 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition45 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition46 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition47 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition48 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition49 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition50 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition51 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition52 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition53 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition54 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition55 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition56 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition57 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition58 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition59 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition60 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition61 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition62 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition63 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition64 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition65 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition66 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition67 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition68 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition69 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition70 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition71 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition72 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition73 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition74 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition75 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition76 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition77 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition78 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition79 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition80 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition81 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition82 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition83 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition84 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition85 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition86 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition87 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition88 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition89 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition90 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition91 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition92 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition93 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        Dim HmiLabelStateDefinition94 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition()
        ScreenTitle = New System.Windows.Forms.Label()
        AnalyzerMeasUnits = New System.Windows.Forms.Label()
        HmiLabel1 = New Privelin.Realview.HMIControls.HMILabel()
        GroupBox1 = New System.Windows.Forms.GroupBox()
        CalMeasUnits = New System.Windows.Forms.Label()
        HmiMultiStateLabel9 = New Privelin.Realview.HMIControls.HMIMultiStateLabel()
        HmiMultiStateLabel10 = New Privelin.Realview.HMIControls.HMIMultiStateLabel()
        HmiMultiStateLabel8 = New Privelin.Realview.HMIControls.HMIMultiStateLabel()
        HmiMultiStateLabel7 = New Privelin.Realview.HMIControls.HMIMultiStateLabel()
        MostRecentCalCheck_Offline = New Privelin.Realview.HMIControls.HMIMultiStateLabel()
        HmiTimeLabel2 = New Privelin.Realview.HMIControls.HMITimeLabel()
        HmiMultiStateLabel2 = New Privelin.Realview.HMIControls.HMIMultiStateLabel()
        HmiLabel5 = New Privelin.Realview.HMIControls.HMILabel()
        HmiLabel4 = New Privelin.Realview.HMIControls.HMILabel()
        HmiLabel3 = New Privelin.Realview.HMIControls.HMILabel()
        Label6 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        HmiLabel2 = New Privelin.Realview.HMIControls.HMILabel()
        Label4 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        MostRecentLinearityGroupBox = New System.Windows.Forms.GroupBox()
        CGALinMeasUnits = New System.Windows.Forms.Label()
        HmiTimeLabel3 = New Privelin.Realview.HMIControls.HMITimeLabel()
        MostRecentLinearity_HighGasRefValue = New Privelin.Realview.HMIControls.HMILabel()
        HmiLabel19 = New Privelin.Realview.HMIControls.HMILabel()
        HmiLabel20 = New Privelin.Realview.HMIControls.HMILabel()
        Label15 = New System.Windows.Forms.Label()
        MostRecentLinearity_HighGasLabel = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        MostRecentLinearity_HighGasValue3 = New Privelin.Realview.HMIControls.HMILabel()
        MostRecentLinearity_HighGasValue2 = New Privelin.Realview.HMIControls.HMILabel()
        MostRecentLinearity_HighGasValue1 = New Privelin.Realview.HMIControls.HMILabel()
        HmiLabel14 = New Privelin.Realview.HMIControls.HMILabel()
        HmiLabel13 = New Privelin.Realview.HMIControls.HMILabel()
        HmiLabel9 = New Privelin.Realview.HMIControls.HMILabel()
        HmiLabel10 = New Privelin.Realview.HMIControls.HMILabel()
        HmiLabel11 = New Privelin.Realview.HMIControls.HMILabel()
        HmiLabel12 = New Privelin.Realview.HMIControls.HMILabel()
        Label11 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        HmiMultiStateLabel1 = New Privelin.Realview.HMIControls.HMIMultiStateLabel()
        GroupBox3 = New System.Windows.Forms.GroupBox()
        HmiMultiStateLabel28 = New Privelin.Realview.HMIControls.HMIMultiStateLabel()
        Label17 = New System.Windows.Forms.Label()
        HmiEditBox2 = New Privelin.Realview.HMIControls.HMIEditBox()
        Label16 = New System.Windows.Forms.Label()
        HmiEditBox1 = New Privelin.Realview.HMIControls.HMIEditBox()
        HmiLatchButton3 = New Privelin.Realview.HMIControls.HMILatchButton()
        HmiLatchButton2 = New Privelin.Realview.HMIControls.HMILatchButton()
        HmiMomentaryButton3 = New Privelin.Realview.HMIControls.HMIMomentaryButton()
        SinglePointCalStartButton = New Privelin.Realview.HMIControls.HMIMomentaryButton()
        HmiMomentaryButton1 = New Privelin.Realview.HMIControls.HMIMomentaryButton()
        HmiFlashControl1 = New Privelin.Realview.HMIControls.HMIFlashControl(components)
        LinearityControlGroupBox = New System.Windows.Forms.GroupBox()
        LinearityControl_AbortButton = New Privelin.Realview.HMIControls.HMIMomentaryButton()
        LinearityControl_StartButton = New Privelin.Realview.HMIControls.HMIMomentaryButton()
        LinearityControl_HighGasLabel = New System.Windows.Forms.Label()
        LinearityControl_HighGasValue = New Privelin.Realview.HMIControls.HMIEditBox()
        LinearityControl_HighValve = New Privelin.Realview.HMIControls.HMILatchButton()
        Label20 = New System.Windows.Forms.Label()
        HmiEditBox5 = New Privelin.Realview.HMIControls.HMIEditBox()
        HmiLatchButton6 = New Privelin.Realview.HMIControls.HMILatchButton()
        Label18 = New System.Windows.Forms.Label()
        HmiEditBox3 = New Privelin.Realview.HMIControls.HMIEditBox()
        HmiLatchButton5 = New Privelin.Realview.HMIControls.HMILatchButton()
        HmiMultiStateLabel6 = New Privelin.Realview.HMIControls.HMIMultiStateLabel()
        HmiTimeLabel1 = New Privelin.Realview.HMIControls.HMITimeLabel()
        HmiLatchButton1 = New Privelin.Realview.HMIControls.HMILatchButton()
        HmiMultiStateLabel43 = New Privelin.Realview.HMIControls.HMIMultiStateLabel()
        AnalyzerFaultLabel = New Privelin.Realview.HMIControls.HMIMultiStateLabel()
        HmiMultiStateLabel4 = New Privelin.Realview.HMIControls.HMIMultiStateLabel()
        HmiLabel7 = New Privelin.Realview.HMIControls.HMILabel()
        Label1 = New System.Windows.Forms.Label()
        AnalyzerMeasUnits2 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        HmiMultiStateLabel5 = New Privelin.Realview.HMIControls.HMIMultiStateLabel()
        HmiLabel6 = New Privelin.Realview.HMIControls.HMILabel()
        GroupBox1.SuspendLayout()
        MostRecentLinearityGroupBox.SuspendLayout()
        GroupBox3.SuspendLayout()
        LinearityControlGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'ScreenTitle
        '
        ScreenTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ScreenTitle.Location = New System.Drawing.Point(0, 0)
        ScreenTitle.Name = "ScreenTitle"
        ScreenTitle.Size = New System.Drawing.Size(152, 28)
        ScreenTitle.TabIndex = 0
        ScreenTitle.Text = "Title"
        '
        'AnalyzerMeasUnits
        '
        AnalyzerMeasUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AnalyzerMeasUnits.Location = New System.Drawing.Point(80, 32)
        AnalyzerMeasUnits.Name = "AnalyzerMeasUnits"
        AnalyzerMeasUnits.Size = New System.Drawing.Size(40, 20)
        AnalyzerMeasUnits.TabIndex = 1
        AnalyzerMeasUnits.Text = "ppm"
        AnalyzerMeasUnits.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel1
        '
        HmiLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiLabel1.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabel1.IOS = Nothing
        HmiLabel1.Location = New System.Drawing.Point(0, 28)
        HmiLabel1.Name = "HmiLabel1"
        HmiLabel1.Size = New System.Drawing.Size(80, 24)
        HmiLabel1.TabIndex = 2
        HmiLabel1.TagNameToRead = "T.Stack.O2.Value"
        HmiLabel1.Text = "999.99"
        HmiLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox1
        '
        GroupBox1.Controls.Add(CalMeasUnits)
        GroupBox1.Controls.Add(HmiMultiStateLabel9)
        GroupBox1.Controls.Add(HmiMultiStateLabel10)
        GroupBox1.Controls.Add(HmiMultiStateLabel8)
        GroupBox1.Controls.Add(HmiMultiStateLabel7)
        GroupBox1.Controls.Add(MostRecentCalCheck_Offline)
        GroupBox1.Controls.Add(HmiTimeLabel2)
        GroupBox1.Controls.Add(HmiMultiStateLabel2)
        GroupBox1.Controls.Add(HmiLabel5)
        GroupBox1.Controls.Add(HmiLabel4)
        GroupBox1.Controls.Add(HmiLabel3)
        GroupBox1.Controls.Add(Label6)
        GroupBox1.Controls.Add(Label5)
        GroupBox1.Controls.Add(HmiLabel2)
        GroupBox1.Controls.Add(Label4)
        GroupBox1.Controls.Add(Label3)
        GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox1.Location = New System.Drawing.Point(300, 120)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(291, 176)
        GroupBox1.TabIndex = 4
        GroupBox1.TabStop = False
        GroupBox1.Text = "Most Recent Cal Check"
        '
        'CalMeasUnits
        '
        CalMeasUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CalMeasUnits.Location = New System.Drawing.Point(16, 72)
        CalMeasUnits.Name = "CalMeasUnits"
        CalMeasUnits.Size = New System.Drawing.Size(40, 20)
        CalMeasUnits.TabIndex = 61
        CalMeasUnits.Text = "ppm"
        CalMeasUnits.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiMultiStateLabel9
        '
        HmiMultiStateLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiMultiStateLabel9.ForeColor = System.Drawing.Color.RosyBrown
        HmiMultiStateLabel9.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel9.IOS = Nothing
        HmiMultiStateLabel9.Location = New System.Drawing.Point(228, 128)
        HmiMultiStateLabel9.Name = "HmiMultiStateLabel9"
        HmiMultiStateLabel9.Size = New System.Drawing.Size(57, 16)
        HmiLabelStateDefinition1.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition1.ForeColor = System.Drawing.SystemColors.ControlText
        HmiLabelStateDefinition1.TagValue = "0"
        HmiLabelStateDefinition1.Text = ""
        HmiLabelStateDefinition2.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition2.Flash = True
        HmiLabelStateDefinition2.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition2.TagValue = "1"
        HmiLabelStateDefinition2.Text = "Warning"
        HmiMultiStateLabel9.States.Add(HmiLabelStateDefinition1)
        HmiMultiStateLabel9.States.Add(HmiLabelStateDefinition2)
        HmiMultiStateLabel9.TabIndex = 60
        HmiMultiStateLabel9.TagNameToRead = "T.Stack.O2.Cal.Fail60SpanHigh"
        HmiMultiStateLabel9.Text = "Warning"
        '
        'HmiMultiStateLabel10
        '
        HmiMultiStateLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiMultiStateLabel10.ForeColor = System.Drawing.Color.RosyBrown
        HmiMultiStateLabel10.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel10.IOS = Nothing
        HmiMultiStateLabel10.Location = New System.Drawing.Point(228, 144)
        HmiMultiStateLabel10.Name = "HmiMultiStateLabel10"
        HmiMultiStateLabel10.Size = New System.Drawing.Size(57, 16)
        HmiLabelStateDefinition3.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition3.ForeColor = System.Drawing.SystemColors.ControlText
        HmiLabelStateDefinition3.TagValue = "0"
        HmiLabelStateDefinition3.Text = ""
        HmiLabelStateDefinition4.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition4.Flash = True
        HmiLabelStateDefinition4.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition4.TagValue = "1"
        HmiLabelStateDefinition4.Text = "Warning"
        HmiMultiStateLabel10.States.Add(HmiLabelStateDefinition3)
        HmiMultiStateLabel10.States.Add(HmiLabelStateDefinition4)
        HmiMultiStateLabel10.TabIndex = 59
        HmiMultiStateLabel10.TagNameToRead = "T.Stack.O2.Cal.Fail60SpanLow"
        HmiMultiStateLabel10.Text = "Warning"
        '
        'HmiMultiStateLabel8
        '
        HmiMultiStateLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiMultiStateLabel8.ForeColor = System.Drawing.Color.RosyBrown
        HmiMultiStateLabel8.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel8.IOS = Nothing
        HmiMultiStateLabel8.Location = New System.Drawing.Point(156, 40)
        HmiMultiStateLabel8.Name = "HmiMultiStateLabel8"
        HmiMultiStateLabel8.Size = New System.Drawing.Size(96, 20)
        HmiLabelStateDefinition5.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition5.ForeColor = System.Drawing.SystemColors.ControlText
        HmiLabelStateDefinition5.TagValue = "0"
        HmiLabelStateDefinition5.Text = ""
        HmiLabelStateDefinition6.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition6.Flash = True
        HmiLabelStateDefinition6.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition6.TagValue = "1"
        HmiLabelStateDefinition6.Text = "Out of Control"
        HmiMultiStateLabel8.States.Add(HmiLabelStateDefinition5)
        HmiMultiStateLabel8.States.Add(HmiLabelStateDefinition6)
        HmiMultiStateLabel8.TabIndex = 58
        HmiMultiStateLabel8.TagNameToRead = "T.Stack.O2.Cal.FailOOC"
        HmiMultiStateLabel8.Text = "Out of Control"
        '
        'HmiMultiStateLabel7
        '
        HmiMultiStateLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiMultiStateLabel7.ForeColor = System.Drawing.Color.RosyBrown
        HmiMultiStateLabel7.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel7.IOS = Nothing
        HmiMultiStateLabel7.Location = New System.Drawing.Point(228, 92)
        HmiMultiStateLabel7.Name = "HmiMultiStateLabel7"
        HmiMultiStateLabel7.Size = New System.Drawing.Size(57, 16)
        HmiLabelStateDefinition7.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition7.ForeColor = System.Drawing.SystemColors.ControlText
        HmiLabelStateDefinition7.TagValue = "0"
        HmiLabelStateDefinition7.Text = ""
        HmiLabelStateDefinition8.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition8.Flash = True
        HmiLabelStateDefinition8.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition8.TagValue = "1"
        HmiLabelStateDefinition8.Text = "Warning"
        HmiMultiStateLabel7.States.Add(HmiLabelStateDefinition7)
        HmiMultiStateLabel7.States.Add(HmiLabelStateDefinition8)
        HmiMultiStateLabel7.TabIndex = 57
        HmiMultiStateLabel7.TagNameToRead = "T.Stack.O2.Cal.Fail60ZeroHigh"
        HmiMultiStateLabel7.Text = "Warning"
        '
        'MostRecentCalCheck_Offline
        '
        MostRecentCalCheck_Offline.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MostRecentCalCheck_Offline.ForeColor = System.Drawing.Color.RosyBrown
        MostRecentCalCheck_Offline.ForeColorFlashOff = System.Drawing.Color.Empty
        MostRecentCalCheck_Offline.IOS = Nothing
        MostRecentCalCheck_Offline.Location = New System.Drawing.Point(156, 24)
        MostRecentCalCheck_Offline.Name = "MostRecentCalCheck_Offline"
        MostRecentCalCheck_Offline.Size = New System.Drawing.Size(48, 16)
        HmiLabelStateDefinition9.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition9.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition9.TagValue = "0"
        HmiLabelStateDefinition9.Text = "Offline"
        HmiLabelStateDefinition10.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition10.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition10.TagValue = "1"
        HmiLabelStateDefinition10.Text = "Online"
        MostRecentCalCheck_Offline.States.Add(HmiLabelStateDefinition9)
        MostRecentCalCheck_Offline.States.Add(HmiLabelStateDefinition10)
        MostRecentCalCheck_Offline.TabIndex = 56
        MostRecentCalCheck_Offline.TagNameToRead = "T.Stack.O2.Cal.Online"
        MostRecentCalCheck_Offline.Text = "Offline"
        '
        'HmiTimeLabel2
        '
        HmiTimeLabel2.DisplayFormat = "yyyy/MM/dd HH:mm"
        HmiTimeLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiTimeLabel2.ForeColor = System.Drawing.Color.MediumBlue
        HmiTimeLabel2.IOS = Nothing
        HmiTimeLabel2.Location = New System.Drawing.Point(16, 24)
        HmiTimeLabel2.Name = "HmiTimeLabel2"
        HmiTimeLabel2.Size = New System.Drawing.Size(124, 20)
        HmiTimeLabel2.TabIndex = 55
        HmiTimeLabel2.TagNameForDay = "T.Stack.O2.Cal.MMDD"
        HmiTimeLabel2.TagNameForHour = "T.Stack.O2.Cal.HHMM"
        HmiTimeLabel2.TagNameForMinute = "T.Stack.O2.Cal.HHMM"
        HmiTimeLabel2.TagNameForMonth = "T.Stack.O2.Cal.MMDD"
        HmiTimeLabel2.TagNameForSecond = ""
        HmiTimeLabel2.TagNameForYear = "T.Stack.O2.Cal.Year"
        HmiTimeLabel2.Text = "0000/00/00 00:00"
        '
        'HmiMultiStateLabel2
        '
        HmiMultiStateLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiMultiStateLabel2.ForeColor = System.Drawing.Color.RosyBrown
        HmiMultiStateLabel2.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel2.IOS = Nothing
        HmiMultiStateLabel2.Location = New System.Drawing.Point(228, 108)
        HmiMultiStateLabel2.Name = "HmiMultiStateLabel2"
        HmiMultiStateLabel2.Size = New System.Drawing.Size(57, 16)
        HmiLabelStateDefinition11.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition11.ForeColor = System.Drawing.SystemColors.ControlText
        HmiLabelStateDefinition11.TagValue = "0"
        HmiLabelStateDefinition11.Text = ""
        HmiLabelStateDefinition12.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition12.Flash = True
        HmiLabelStateDefinition12.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition12.TagValue = "1"
        HmiLabelStateDefinition12.Text = "Warning"
        HmiMultiStateLabel2.States.Add(HmiLabelStateDefinition11)
        HmiMultiStateLabel2.States.Add(HmiLabelStateDefinition12)
        HmiMultiStateLabel2.TabIndex = 10
        HmiMultiStateLabel2.TagNameToRead = "T.Stack.O2.Cal.Fail60ZeroLow"
        HmiMultiStateLabel2.Text = "Warning"
        '
        'HmiLabel5
        '
        HmiLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiLabel5.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabel5.IOS = Nothing
        HmiLabel5.Location = New System.Drawing.Point(156, 132)
        HmiLabel5.Name = "HmiLabel5"
        HmiLabel5.Size = New System.Drawing.Size(68, 23)
        HmiLabel5.TabIndex = 9
        HmiLabel5.TagNameToRead = "T.Stack.O2.Cal.SpanGas"
        HmiLabel5.Text = "999.99"
        HmiLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel4
        '
        HmiLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiLabel4.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabel4.IOS = Nothing
        HmiLabel4.Location = New System.Drawing.Point(156, 96)
        HmiLabel4.Name = "HmiLabel4"
        HmiLabel4.Size = New System.Drawing.Size(68, 23)
        HmiLabel4.TabIndex = 8
        HmiLabel4.TagNameToRead = "T.Stack.O2.Cal.ZeroGas"
        HmiLabel4.Text = "999.99"
        HmiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel3
        '
        HmiLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiLabel3.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabel3.IOS = Nothing
        HmiLabel3.Location = New System.Drawing.Point(72, 132)
        HmiLabel3.Name = "HmiLabel3"
        HmiLabel3.Size = New System.Drawing.Size(68, 23)
        HmiLabel3.TabIndex = 7
        HmiLabel3.TagNameToRead = "T.Stack.O2.Cal.SpanAvg"
        HmiLabel3.Text = "999.99"
        HmiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(156, 72)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(72, 20)
        Label6.TabIndex = 6
        Label6.Text = "Reference"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(72, 72)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(68, 20)
        Label5.TabIndex = 5
        Label5.Text = "Measured"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel2
        '
        HmiLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiLabel2.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabel2.IOS = Nothing
        HmiLabel2.Location = New System.Drawing.Point(72, 96)
        HmiLabel2.Name = "HmiLabel2"
        HmiLabel2.Size = New System.Drawing.Size(68, 23)
        HmiLabel2.TabIndex = 4
        HmiLabel2.TagNameToRead = "T.Stack.O2.Cal.ZeroAvg"
        HmiLabel2.Text = "999.99"
        HmiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(16, 136)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(44, 20)
        Label4.TabIndex = 3
        Label4.Text = "Span"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(16, 100)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(44, 20)
        Label3.TabIndex = 2
        Label3.Text = "Zero"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MostRecentLinearityGroupBox
        '
        MostRecentLinearityGroupBox.Controls.Add(CGALinMeasUnits)
        MostRecentLinearityGroupBox.Controls.Add(HmiTimeLabel3)
        MostRecentLinearityGroupBox.Controls.Add(MostRecentLinearity_HighGasRefValue)
        MostRecentLinearityGroupBox.Controls.Add(HmiLabel19)
        MostRecentLinearityGroupBox.Controls.Add(HmiLabel20)
        MostRecentLinearityGroupBox.Controls.Add(Label15)
        MostRecentLinearityGroupBox.Controls.Add(MostRecentLinearity_HighGasLabel)
        MostRecentLinearityGroupBox.Controls.Add(Label13)
        MostRecentLinearityGroupBox.Controls.Add(Label12)
        MostRecentLinearityGroupBox.Controls.Add(MostRecentLinearity_HighGasValue3)
        MostRecentLinearityGroupBox.Controls.Add(MostRecentLinearity_HighGasValue2)
        MostRecentLinearityGroupBox.Controls.Add(MostRecentLinearity_HighGasValue1)
        MostRecentLinearityGroupBox.Controls.Add(HmiLabel14)
        MostRecentLinearityGroupBox.Controls.Add(HmiLabel13)
        MostRecentLinearityGroupBox.Controls.Add(HmiLabel9)
        MostRecentLinearityGroupBox.Controls.Add(HmiLabel10)
        MostRecentLinearityGroupBox.Controls.Add(HmiLabel11)
        MostRecentLinearityGroupBox.Controls.Add(HmiLabel12)
        MostRecentLinearityGroupBox.Controls.Add(Label11)
        MostRecentLinearityGroupBox.Controls.Add(Label9)
        MostRecentLinearityGroupBox.Controls.Add(Label10)
        MostRecentLinearityGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MostRecentLinearityGroupBox.Location = New System.Drawing.Point(300, 308)
        MostRecentLinearityGroupBox.Name = "MostRecentLinearityGroupBox"
        MostRecentLinearityGroupBox.Size = New System.Drawing.Size(268, 180)
        MostRecentLinearityGroupBox.TabIndex = 5
        MostRecentLinearityGroupBox.TabStop = False
        MostRecentLinearityGroupBox.Text = "Most Recent Linearity"
        '
        'CGALinMeasUnits
        '
        CGALinMeasUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CGALinMeasUnits.Location = New System.Drawing.Point(12, 48)
        CGALinMeasUnits.Name = "CGALinMeasUnits"
        CGALinMeasUnits.Size = New System.Drawing.Size(40, 20)
        CGALinMeasUnits.TabIndex = 62
        CGALinMeasUnits.Text = "ppm"
        CGALinMeasUnits.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiTimeLabel3
        '
        HmiTimeLabel3.DisplayFormat = "yyyy/MM/dd HH:mm"
        HmiTimeLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiTimeLabel3.ForeColor = System.Drawing.Color.MediumBlue
        HmiTimeLabel3.IOS = Nothing
        HmiTimeLabel3.Location = New System.Drawing.Point(12, 24)
        HmiTimeLabel3.Name = "HmiTimeLabel3"
        HmiTimeLabel3.Size = New System.Drawing.Size(148, 20)
        HmiTimeLabel3.TabIndex = 56
        HmiTimeLabel3.TagNameForDay = "T.Stack.O2.CGALin.MMDD"
        HmiTimeLabel3.TagNameForHour = "T.Stack.O2.CGALin.Low1HHMM"
        HmiTimeLabel3.TagNameForMinute = "T.Stack.O2.CGALin.Low1HHMM"
        HmiTimeLabel3.TagNameForMonth = "T.Stack.O2.CGALin.MMDD"
        HmiTimeLabel3.TagNameForSecond = ""
        HmiTimeLabel3.TagNameForYear = "T.Stack.O2.CGALin.Year"
        HmiTimeLabel3.Text = "0000/00/00 00:00"
        '
        'MostRecentLinearity_HighGasRefValue
        '
        MostRecentLinearity_HighGasRefValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MostRecentLinearity_HighGasRefValue.ForeColor = System.Drawing.Color.MediumBlue
        MostRecentLinearity_HighGasRefValue.IOS = Nothing
        MostRecentLinearity_HighGasRefValue.Location = New System.Drawing.Point(196, 68)
        MostRecentLinearity_HighGasRefValue.Name = "MostRecentLinearity_HighGasRefValue"
        MostRecentLinearity_HighGasRefValue.Size = New System.Drawing.Size(56, 23)
        MostRecentLinearity_HighGasRefValue.TabIndex = 37
        MostRecentLinearity_HighGasRefValue.TagNameToRead = "T.Stack.O2.CGALin.RefGas.High"
        MostRecentLinearity_HighGasRefValue.Text = "999.99"
        MostRecentLinearity_HighGasRefValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel19
        '
        HmiLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiLabel19.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabel19.IOS = Nothing
        HmiLabel19.Location = New System.Drawing.Point(132, 68)
        HmiLabel19.Name = "HmiLabel19"
        HmiLabel19.Size = New System.Drawing.Size(56, 23)
        HmiLabel19.TabIndex = 36
        HmiLabel19.TagNameToRead = "T.Stack.O2.CGALin.RefGas.Mid"
        HmiLabel19.Text = "999.99"
        HmiLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel20
        '
        HmiLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiLabel20.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabel20.IOS = Nothing
        HmiLabel20.Location = New System.Drawing.Point(76, 68)
        HmiLabel20.Name = "HmiLabel20"
        HmiLabel20.Size = New System.Drawing.Size(48, 23)
        HmiLabel20.TabIndex = 35
        HmiLabel20.TagNameToRead = "T.Stack.O2.CGALin.RefGas.Low"
        HmiLabel20.Text = "999.99"
        HmiLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.Location = New System.Drawing.Point(12, 68)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(56, 20)
        Label15.TabIndex = 34
        Label15.Text = "Ref Gas"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MostRecentLinearity_HighGasLabel
        '
        MostRecentLinearity_HighGasLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MostRecentLinearity_HighGasLabel.Location = New System.Drawing.Point(216, 48)
        MostRecentLinearity_HighGasLabel.Name = "MostRecentLinearity_HighGasLabel"
        MostRecentLinearity_HighGasLabel.Size = New System.Drawing.Size(36, 20)
        MostRecentLinearity_HighGasLabel.TabIndex = 33
        MostRecentLinearity_HighGasLabel.Text = "High"
        MostRecentLinearity_HighGasLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.Location = New System.Drawing.Point(152, 48)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(36, 20)
        Label13.TabIndex = 32
        Label13.Text = "Mid"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.Location = New System.Drawing.Point(88, 48)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(36, 20)
        Label12.TabIndex = 31
        Label12.Text = "Low"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MostRecentLinearity_HighGasValue3
        '
        MostRecentLinearity_HighGasValue3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MostRecentLinearity_HighGasValue3.ForeColor = System.Drawing.Color.MediumBlue
        MostRecentLinearity_HighGasValue3.IOS = Nothing
        MostRecentLinearity_HighGasValue3.Location = New System.Drawing.Point(196, 144)
        MostRecentLinearity_HighGasValue3.Name = "MostRecentLinearity_HighGasValue3"
        MostRecentLinearity_HighGasValue3.Size = New System.Drawing.Size(56, 23)
        MostRecentLinearity_HighGasValue3.TabIndex = 30
        MostRecentLinearity_HighGasValue3.TagNameToRead = "T.Stack.O2.CGALin.High3Avg"
        MostRecentLinearity_HighGasValue3.Text = "999.99"
        MostRecentLinearity_HighGasValue3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MostRecentLinearity_HighGasValue2
        '
        MostRecentLinearity_HighGasValue2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MostRecentLinearity_HighGasValue2.ForeColor = System.Drawing.Color.MediumBlue
        MostRecentLinearity_HighGasValue2.IOS = Nothing
        MostRecentLinearity_HighGasValue2.Location = New System.Drawing.Point(196, 120)
        MostRecentLinearity_HighGasValue2.Name = "MostRecentLinearity_HighGasValue2"
        MostRecentLinearity_HighGasValue2.Size = New System.Drawing.Size(56, 23)
        MostRecentLinearity_HighGasValue2.TabIndex = 29
        MostRecentLinearity_HighGasValue2.TagNameToRead = "T.Stack.O2.CGALin.High2Avg"
        MostRecentLinearity_HighGasValue2.Text = "999.99"
        MostRecentLinearity_HighGasValue2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MostRecentLinearity_HighGasValue1
        '
        MostRecentLinearity_HighGasValue1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MostRecentLinearity_HighGasValue1.ForeColor = System.Drawing.Color.MediumBlue
        MostRecentLinearity_HighGasValue1.IOS = Nothing
        MostRecentLinearity_HighGasValue1.Location = New System.Drawing.Point(196, 96)
        MostRecentLinearity_HighGasValue1.Name = "MostRecentLinearity_HighGasValue1"
        MostRecentLinearity_HighGasValue1.Size = New System.Drawing.Size(56, 23)
        MostRecentLinearity_HighGasValue1.TabIndex = 28
        MostRecentLinearity_HighGasValue1.TagNameToRead = "T.Stack.O2.CGALin.High1Avg"
        MostRecentLinearity_HighGasValue1.Text = "999.99"
        MostRecentLinearity_HighGasValue1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel14
        '
        HmiLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiLabel14.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabel14.IOS = Nothing
        HmiLabel14.Location = New System.Drawing.Point(132, 144)
        HmiLabel14.Name = "HmiLabel14"
        HmiLabel14.Size = New System.Drawing.Size(56, 23)
        HmiLabel14.TabIndex = 27
        HmiLabel14.TagNameToRead = "T.Stack.O2.CGALin.Mid3Avg"
        HmiLabel14.Text = "999.99"
        HmiLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel13
        '
        HmiLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiLabel13.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabel13.IOS = Nothing
        HmiLabel13.Location = New System.Drawing.Point(76, 144)
        HmiLabel13.Name = "HmiLabel13"
        HmiLabel13.Size = New System.Drawing.Size(48, 23)
        HmiLabel13.TabIndex = 26
        HmiLabel13.TagNameToRead = "T.Stack.O2.CGALin.Low3Avg"
        HmiLabel13.Text = "999.99"
        HmiLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel9
        '
        HmiLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiLabel9.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabel9.IOS = Nothing
        HmiLabel9.Location = New System.Drawing.Point(132, 120)
        HmiLabel9.Name = "HmiLabel9"
        HmiLabel9.Size = New System.Drawing.Size(56, 23)
        HmiLabel9.TabIndex = 25
        HmiLabel9.TagNameToRead = "T.Stack.O2.CGALin.Mid2Avg"
        HmiLabel9.Text = "999.99"
        HmiLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel10
        '
        HmiLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiLabel10.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabel10.IOS = Nothing
        HmiLabel10.Location = New System.Drawing.Point(132, 96)
        HmiLabel10.Name = "HmiLabel10"
        HmiLabel10.Size = New System.Drawing.Size(56, 23)
        HmiLabel10.TabIndex = 24
        HmiLabel10.TagNameToRead = "T.Stack.O2.CGALin.Mid1Avg"
        HmiLabel10.Text = "999.99"
        HmiLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel11
        '
        HmiLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiLabel11.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabel11.IOS = Nothing
        HmiLabel11.Location = New System.Drawing.Point(76, 120)
        HmiLabel11.Name = "HmiLabel11"
        HmiLabel11.Size = New System.Drawing.Size(48, 23)
        HmiLabel11.TabIndex = 23
        HmiLabel11.TagNameToRead = "T.Stack.O2.CGALin.Low2Avg"
        HmiLabel11.Text = "999.99"
        HmiLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HmiLabel12
        '
        HmiLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiLabel12.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabel12.IOS = Nothing
        HmiLabel12.Location = New System.Drawing.Point(76, 96)
        HmiLabel12.Name = "HmiLabel12"
        HmiLabel12.Size = New System.Drawing.Size(48, 23)
        HmiLabel12.TabIndex = 22
        HmiLabel12.TagNameToRead = "T.Stack.O2.CGALin.Low1Avg"
        HmiLabel12.Text = "999.99"
        HmiLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.Location = New System.Drawing.Point(12, 144)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(44, 20)
        Label11.TabIndex = 21
        Label11.Text = "Run 3"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.Location = New System.Drawing.Point(12, 120)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(44, 20)
        Label9.TabIndex = 20
        Label9.Text = "Run 2"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.Location = New System.Drawing.Point(12, 96)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(44, 20)
        Label10.TabIndex = 19
        Label10.Text = "Run 1"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiMultiStateLabel1
        '
        HmiMultiStateLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiMultiStateLabel1.ForeColor = System.Drawing.Color.RosyBrown
        HmiMultiStateLabel1.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel1.IOS = Nothing
        HmiMultiStateLabel1.Location = New System.Drawing.Point(360, 4)
        HmiMultiStateLabel1.Name = "HmiMultiStateLabel1"
        HmiMultiStateLabel1.Size = New System.Drawing.Size(48, 20)
        HmiLabelStateDefinition13.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition13.ForeColor = System.Drawing.SystemColors.ControlText
        HmiLabelStateDefinition13.TagValue = "0"
        HmiLabelStateDefinition13.Text = ""
        HmiLabelStateDefinition14.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition14.Flash = True
        HmiLabelStateDefinition14.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition14.TagValue = "1"
        HmiLabelStateDefinition14.Text = "Alarm"
        HmiMultiStateLabel1.States.Add(HmiLabelStateDefinition13)
        HmiMultiStateLabel1.States.Add(HmiLabelStateDefinition14)
        HmiMultiStateLabel1.TabIndex = 6
        HmiMultiStateLabel1.TagNameToRead = "T.CEMS.Status.AnyAlarmOn"
        HmiMultiStateLabel1.Text = "Alarm"
        '
        'GroupBox3
        '
        GroupBox3.Controls.Add(HmiMultiStateLabel28)
        GroupBox3.Controls.Add(Label17)
        GroupBox3.Controls.Add(HmiEditBox2)
        GroupBox3.Controls.Add(Label16)
        GroupBox3.Controls.Add(HmiEditBox1)
        GroupBox3.Controls.Add(HmiLatchButton3)
        GroupBox3.Controls.Add(HmiLatchButton2)
        GroupBox3.Controls.Add(HmiMomentaryButton3)
        GroupBox3.Controls.Add(SinglePointCalStartButton)
        GroupBox3.Controls.Add(HmiMomentaryButton1)
        GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox3.Location = New System.Drawing.Point(8, 120)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New System.Drawing.Size(284, 176)
        GroupBox3.TabIndex = 18
        GroupBox3.TabStop = False
        GroupBox3.Text = "Cal Check Control"
        '
        'HmiMultiStateLabel28
        '
        HmiMultiStateLabel28.Enabled = False
        HmiMultiStateLabel28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiMultiStateLabel28.ForeColor = System.Drawing.Color.RosyBrown
        HmiMultiStateLabel28.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel28.IOS = Nothing
        HmiMultiStateLabel28.Location = New System.Drawing.Point(14, 68)
        HmiMultiStateLabel28.Name = "HmiMultiStateLabel28"
        HmiMultiStateLabel28.Size = New System.Drawing.Size(256, 16)
        HmiLabelStateDefinition15.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition15.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition15.TagValue = "0"
        HmiLabelStateDefinition15.Text = "Stack CEMS In Probe Cal Gas Mode"
        HmiLabelStateDefinition16.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition16.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition16.TagValue = "1"
        HmiLabelStateDefinition16.Text = "Stack CEMS In Local Cal Gas Mode"
        HmiMultiStateLabel28.States.Add(HmiLabelStateDefinition15)
        HmiMultiStateLabel28.States.Add(HmiLabelStateDefinition16)
        HmiMultiStateLabel28.TabIndex = 198
        HmiMultiStateLabel28.TagNameToRead = "T.Stack.Control.GotoLocalCalGasMode"
        HmiMultiStateLabel28.Text = "CEMS In [Probe|Local] Cal Gas Mode"
        HmiMultiStateLabel28.Visible = False
        '
        'Label17
        '
        Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.Location = New System.Drawing.Point(108, 132)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(68, 24)
        Label17.TabIndex = 35
        Label17.Text = "Span gas:"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiEditBox2
        '
        HmiEditBox2.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        HmiEditBox2.CancelButton.ImageIndex = 2
        HmiEditBox2.CancelButton.Location = New System.Drawing.Point(78, 0)
        HmiEditBox2.CancelButton.Name = "cmdCancel"
        HmiEditBox2.CancelButton.Size = New System.Drawing.Size(22, 22)
        HmiEditBox2.CancelButton.TabIndex = 4
        HmiEditBox2.CancelButton.Visible = False
        HmiEditBox2.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiEditBox2.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        HmiEditBox2.DisplayBox.Location = New System.Drawing.Point(0, 0)
        HmiEditBox2.DisplayBox.Name = "lblDisplayBox"
        HmiEditBox2.DisplayBox.Size = New System.Drawing.Size(100, 22)
        HmiEditBox2.DisplayBox.TabIndex = 1
        HmiEditBox2.DisplayBox.Text = "999.99"
        HmiEditBox2.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        HmiEditBox2.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiEditBox2.EditBox.Location = New System.Drawing.Point(0, 0)
        HmiEditBox2.EditBox.Name = "txtEditBox"
        HmiEditBox2.EditBox.Size = New System.Drawing.Size(56, 22)
        HmiEditBox2.EditBox.TabIndex = 3
        HmiEditBox2.EditBox.Text = "EditBox"
        HmiEditBox2.EditBox.Visible = False
        HmiEditBox2.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        HmiEditBox2.EditButton.ImageIndex = 0
        HmiEditBox2.EditButton.Location = New System.Drawing.Point(78, 0)
        HmiEditBox2.EditButton.Name = "cmdEdit"
        HmiEditBox2.EditButton.Size = New System.Drawing.Size(22, 22)
        HmiEditBox2.EditButton.TabIndex = 2
        HmiEditBox2.EditButton.Visible = False
        HmiEditBox2.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        HmiEditBox2.EditDisplayBox.Name = "lblShortDisplayBox"
        HmiEditBox2.EditDisplayBox.Size = New System.Drawing.Size(78, 22)
        HmiEditBox2.EditDisplayBox.TabIndex = 1
        HmiEditBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiEditBox2.IOS = Nothing
        HmiEditBox2.Location = New System.Drawing.Point(176, 132)
        HmiEditBox2.Name = "HmiEditBox2"
        HmiEditBox2.Size = New System.Drawing.Size(100, 22)
        HmiEditBox2.TabIndex = 34
        HmiEditBox2.TagNameToRead = "T.Stack.O2.TestGas.High"
        HmiEditBox2.TagNameToWrite = "T.Stack.O2.TestGas.High"
        HmiEditBox2.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        HmiEditBox2.WriteButton.ImageIndex = 1
        HmiEditBox2.WriteButton.Location = New System.Drawing.Point(56, 0)
        HmiEditBox2.WriteButton.Name = "cmdWrite"
        HmiEditBox2.WriteButton.Size = New System.Drawing.Size(22, 22)
        HmiEditBox2.WriteButton.TabIndex = 3
        HmiEditBox2.WriteButton.Visible = False
        '
        'Label16
        '
        Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.Location = New System.Drawing.Point(108, 96)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(68, 24)
        Label16.TabIndex = 33
        Label16.Text = "Zero gas:"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiEditBox1
        '
        HmiEditBox1.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        HmiEditBox1.CancelButton.ImageIndex = 2
        HmiEditBox1.CancelButton.Location = New System.Drawing.Point(78, 0)
        HmiEditBox1.CancelButton.Name = "cmdCancel"
        HmiEditBox1.CancelButton.Size = New System.Drawing.Size(22, 22)
        HmiEditBox1.CancelButton.TabIndex = 4
        HmiEditBox1.CancelButton.Visible = False
        HmiEditBox1.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiEditBox1.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        HmiEditBox1.DisplayBox.Location = New System.Drawing.Point(0, 0)
        HmiEditBox1.DisplayBox.Name = "lblDisplayBox"
        HmiEditBox1.DisplayBox.Size = New System.Drawing.Size(100, 22)
        HmiEditBox1.DisplayBox.TabIndex = 1
        HmiEditBox1.DisplayBox.Text = "999.99"
        HmiEditBox1.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        HmiEditBox1.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiEditBox1.EditBox.ForeColor = System.Drawing.SystemColors.ControlText
        HmiEditBox1.EditBox.Location = New System.Drawing.Point(0, 0)
        HmiEditBox1.EditBox.Name = "txtEditBox"
        HmiEditBox1.EditBox.Size = New System.Drawing.Size(56, 22)
        HmiEditBox1.EditBox.TabIndex = 3
        HmiEditBox1.EditBox.Text = "EditBox"
        HmiEditBox1.EditBox.Visible = False
        HmiEditBox1.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        HmiEditBox1.EditButton.ImageIndex = 0
        HmiEditBox1.EditButton.Location = New System.Drawing.Point(78, 0)
        HmiEditBox1.EditButton.Name = "cmdEdit"
        HmiEditBox1.EditButton.Size = New System.Drawing.Size(22, 22)
        HmiEditBox1.EditButton.TabIndex = 2
        HmiEditBox1.EditButton.Visible = False
        HmiEditBox1.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        HmiEditBox1.EditDisplayBox.Name = "lblShortDisplayBox"
        HmiEditBox1.EditDisplayBox.Size = New System.Drawing.Size(78, 22)
        HmiEditBox1.EditDisplayBox.TabIndex = 1
        HmiEditBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiEditBox1.ForeColor = System.Drawing.SystemColors.ControlText
        HmiEditBox1.IOS = Nothing
        HmiEditBox1.Location = New System.Drawing.Point(176, 96)
        HmiEditBox1.Name = "HmiEditBox1"
        HmiEditBox1.Size = New System.Drawing.Size(100, 22)
        HmiEditBox1.TabIndex = 32
        HmiEditBox1.TagNameToRead = "T.Stack.O2.TestGas.Low"
        HmiEditBox1.TagNameToWrite = "T.Stack.O2.TestGas.Low"
        HmiEditBox1.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        HmiEditBox1.WriteButton.ImageIndex = 1
        HmiEditBox1.WriteButton.Location = New System.Drawing.Point(56, 0)
        HmiEditBox1.WriteButton.Name = "cmdWrite"
        HmiEditBox1.WriteButton.Size = New System.Drawing.Size(22, 22)
        HmiEditBox1.WriteButton.TabIndex = 3
        HmiEditBox1.WriteButton.Visible = False
        '
        'HmiLatchButton3
        '
        HmiLatchButton3.Appearance = System.Windows.Forms.Appearance.Button
        HmiLatchButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiLatchButton3.ForeColor = System.Drawing.Color.MediumBlue
        HmiLatchButton3.IOS = Nothing
        HmiLatchButton3.IsCheckedOnReadTrue = True
        HmiLatchButton3.Location = New System.Drawing.Point(16, 92)
        HmiLatchButton3.Name = "HmiLatchButton3"
        HmiLatchButton3.Size = New System.Drawing.Size(88, 36)
        HmiLatchButton3.TabIndex = 29
        HmiLatchButton3.TagNameToRead = "T.Stack.O2.Status.ValveOpen.Zero"
        HmiLatchButton3.TagNameToWrite = "T.Stack.O2.Control.OpenValve.Zero"
        HmiLatchButton3.Text = "Zero Valve Closed"
        HmiLatchButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        HmiLatchButton3.TextForFalseValue = "Zero Valve Closed"
        HmiLatchButton3.TextForTrueValue = "Zero Valve **OPEN**"
        HmiLatchButton3.ValueToWriteOnUncheck = "1"
        '
        'HmiLatchButton2
        '
        HmiLatchButton2.Appearance = System.Windows.Forms.Appearance.Button
        HmiLatchButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiLatchButton2.ForeColor = System.Drawing.Color.MediumBlue
        HmiLatchButton2.IOS = Nothing
        HmiLatchButton2.IsCheckedOnReadTrue = True
        HmiLatchButton2.Location = New System.Drawing.Point(16, 128)
        HmiLatchButton2.Name = "HmiLatchButton2"
        HmiLatchButton2.Size = New System.Drawing.Size(88, 36)
        HmiLatchButton2.TabIndex = 28
        HmiLatchButton2.TagNameToRead = "T.Stack.O2.Status.ValveOpen.Span"
        HmiLatchButton2.TagNameToWrite = "T.Stack.O2.Control.OpenValve.Span"
        HmiLatchButton2.Text = "Span Valve Closed"
        HmiLatchButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        HmiLatchButton2.TextForFalseValue = "Span Valve Closed"
        HmiLatchButton2.TextForTrueValue = "Span Valve **OPEN**"
        HmiLatchButton2.ValueToWriteOnUncheck = "1"
        '
        'HmiMomentaryButton3
        '
        HmiMomentaryButton3.Enabled = False
        HmiMomentaryButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiMomentaryButton3.IOS = Nothing
        HmiMomentaryButton3.Location = New System.Drawing.Point(232, 24)
        HmiMomentaryButton3.Name = "HmiMomentaryButton3"
        HmiMomentaryButton3.Size = New System.Drawing.Size(40, 36)
        HmiMomentaryButton3.TabIndex = 27
        HmiMomentaryButton3.TagNameToRead = ""
        HmiMomentaryButton3.TagNameToWrite = "T.Stack.Control.AbortCal"
        HmiMomentaryButton3.Text = "Abort Cal"
        HmiMomentaryButton3.TextForFalseValue = ""
        HmiMomentaryButton3.TextForTrueValue = ""
        HmiMomentaryButton3.ValueToWrite = "1"
        HmiMomentaryButton3.Visible = False
        '
        'SinglePointCalStartButton
        '
        SinglePointCalStartButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SinglePointCalStartButton.IOS = Nothing
        SinglePointCalStartButton.Location = New System.Drawing.Point(108, 24)
        SinglePointCalStartButton.Name = "SinglePointCalStartButton"
        SinglePointCalStartButton.Size = New System.Drawing.Size(88, 36)
        SinglePointCalStartButton.TabIndex = 26
        SinglePointCalStartButton.TagNameToRead = ""
        SinglePointCalStartButton.TagNameToWrite = "T.Stack.O2.Control.StartCal"
        SinglePointCalStartButton.Text = "Start Cal (only this analyzer)"
        SinglePointCalStartButton.TextForFalseValue = ""
        SinglePointCalStartButton.TextForTrueValue = ""
        SinglePointCalStartButton.ValueToWrite = "1"
        '
        'HmiMomentaryButton1
        '
        HmiMomentaryButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiMomentaryButton1.IOS = Nothing
        HmiMomentaryButton1.Location = New System.Drawing.Point(16, 24)
        HmiMomentaryButton1.Name = "HmiMomentaryButton1"
        HmiMomentaryButton1.Size = New System.Drawing.Size(88, 36)
        HmiMomentaryButton1.TabIndex = 25
        HmiMomentaryButton1.TagNameToRead = ""
        HmiMomentaryButton1.TagNameToWrite = "T.Stack.Control.StartCal"
        HmiMomentaryButton1.Text = "Start Cal"
        HmiMomentaryButton1.TextForFalseValue = ""
        HmiMomentaryButton1.TextForTrueValue = ""
        HmiMomentaryButton1.ValueToWrite = "1"
        '
        'LinearityControlGroupBox
        '
        LinearityControlGroupBox.Controls.Add(LinearityControl_AbortButton)
        LinearityControlGroupBox.Controls.Add(LinearityControl_StartButton)
        LinearityControlGroupBox.Controls.Add(LinearityControl_HighGasLabel)
        LinearityControlGroupBox.Controls.Add(LinearityControl_HighGasValue)
        LinearityControlGroupBox.Controls.Add(LinearityControl_HighValve)
        LinearityControlGroupBox.Controls.Add(Label20)
        LinearityControlGroupBox.Controls.Add(HmiEditBox5)
        LinearityControlGroupBox.Controls.Add(HmiLatchButton6)
        LinearityControlGroupBox.Controls.Add(Label18)
        LinearityControlGroupBox.Controls.Add(HmiEditBox3)
        LinearityControlGroupBox.Controls.Add(HmiLatchButton5)
        LinearityControlGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LinearityControlGroupBox.Location = New System.Drawing.Point(8, 308)
        LinearityControlGroupBox.Name = "LinearityControlGroupBox"
        LinearityControlGroupBox.Size = New System.Drawing.Size(284, 180)
        LinearityControlGroupBox.TabIndex = 20
        LinearityControlGroupBox.TabStop = False
        LinearityControlGroupBox.Text = "Linearity Control"
        '
        'LinearityControl_AbortButton
        '
        LinearityControl_AbortButton.Enabled = False
        LinearityControl_AbortButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LinearityControl_AbortButton.IOS = Nothing
        LinearityControl_AbortButton.Location = New System.Drawing.Point(108, 24)
        LinearityControl_AbortButton.Name = "LinearityControl_AbortButton"
        LinearityControl_AbortButton.Size = New System.Drawing.Size(88, 28)
        LinearityControl_AbortButton.TabIndex = 49
        LinearityControl_AbortButton.TagNameToRead = ""
        LinearityControl_AbortButton.TagNameToWrite = "T.Stack.O2.Control.AbortCGALin"
        LinearityControl_AbortButton.Text = "Abort Linearity"
        LinearityControl_AbortButton.TextForFalseValue = ""
        LinearityControl_AbortButton.TextForTrueValue = ""
        LinearityControl_AbortButton.ValueToWrite = "1"
        LinearityControl_AbortButton.Visible = False
        '
        'LinearityControl_StartButton
        '
        LinearityControl_StartButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LinearityControl_StartButton.IOS = Nothing
        LinearityControl_StartButton.Location = New System.Drawing.Point(16, 24)
        LinearityControl_StartButton.Name = "LinearityControl_StartButton"
        LinearityControl_StartButton.Size = New System.Drawing.Size(88, 28)
        LinearityControl_StartButton.TabIndex = 48
        LinearityControl_StartButton.TagNameToRead = ""
        LinearityControl_StartButton.TagNameToWrite = "T.Stack.O2.Control.StartCGALin"
        LinearityControl_StartButton.Text = "Start Linearity"
        LinearityControl_StartButton.TextForFalseValue = ""
        LinearityControl_StartButton.TextForTrueValue = ""
        LinearityControl_StartButton.ValueToWrite = "1"
        '
        'LinearityControl_HighGasLabel
        '
        LinearityControl_HighGasLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LinearityControl_HighGasLabel.Location = New System.Drawing.Point(108, 136)
        LinearityControl_HighGasLabel.Name = "LinearityControl_HighGasLabel"
        LinearityControl_HighGasLabel.Size = New System.Drawing.Size(68, 24)
        LinearityControl_HighGasLabel.TabIndex = 47
        LinearityControl_HighGasLabel.Text = "High gas:"
        LinearityControl_HighGasLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinearityControl_HighGasValue
        '
        LinearityControl_HighGasValue.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        LinearityControl_HighGasValue.CancelButton.ImageIndex = 2
        LinearityControl_HighGasValue.CancelButton.Location = New System.Drawing.Point(78, 0)
        LinearityControl_HighGasValue.CancelButton.Name = "cmdCancel"
        LinearityControl_HighGasValue.CancelButton.Size = New System.Drawing.Size(22, 22)
        LinearityControl_HighGasValue.CancelButton.TabIndex = 4
        LinearityControl_HighGasValue.CancelButton.Visible = False
        LinearityControl_HighGasValue.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LinearityControl_HighGasValue.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        LinearityControl_HighGasValue.DisplayBox.Location = New System.Drawing.Point(0, 0)
        LinearityControl_HighGasValue.DisplayBox.Name = "lblDisplayBox"
        LinearityControl_HighGasValue.DisplayBox.Size = New System.Drawing.Size(100, 22)
        LinearityControl_HighGasValue.DisplayBox.TabIndex = 1
        LinearityControl_HighGasValue.DisplayBox.Text = "999.99"
        LinearityControl_HighGasValue.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        LinearityControl_HighGasValue.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LinearityControl_HighGasValue.EditBox.Location = New System.Drawing.Point(0, 0)
        LinearityControl_HighGasValue.EditBox.Name = "txtEditBox"
        LinearityControl_HighGasValue.EditBox.Size = New System.Drawing.Size(56, 22)
        LinearityControl_HighGasValue.EditBox.TabIndex = 3
        LinearityControl_HighGasValue.EditBox.Text = "EditBox"
        LinearityControl_HighGasValue.EditBox.Visible = False
        LinearityControl_HighGasValue.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        LinearityControl_HighGasValue.EditButton.ImageIndex = 0
        LinearityControl_HighGasValue.EditButton.Location = New System.Drawing.Point(78, 0)
        LinearityControl_HighGasValue.EditButton.Name = "cmdEdit"
        LinearityControl_HighGasValue.EditButton.Size = New System.Drawing.Size(22, 22)
        LinearityControl_HighGasValue.EditButton.TabIndex = 2
        LinearityControl_HighGasValue.EditButton.Visible = False
        LinearityControl_HighGasValue.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        LinearityControl_HighGasValue.EditDisplayBox.Name = "lblShortDisplayBox"
        LinearityControl_HighGasValue.EditDisplayBox.Size = New System.Drawing.Size(78, 22)
        LinearityControl_HighGasValue.EditDisplayBox.TabIndex = 1
        LinearityControl_HighGasValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LinearityControl_HighGasValue.IOS = Nothing
        LinearityControl_HighGasValue.Location = New System.Drawing.Point(176, 136)
        LinearityControl_HighGasValue.Name = "LinearityControl_HighGasValue"
        LinearityControl_HighGasValue.Size = New System.Drawing.Size(100, 22)
        LinearityControl_HighGasValue.TabIndex = 46
        LinearityControl_HighGasValue.TagNameToRead = "T.Stack.O2.CGALin.RefGas.High"
        LinearityControl_HighGasValue.TagNameToWrite = "T.Stack.O2.CGALin.RefGas.High"
        LinearityControl_HighGasValue.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        LinearityControl_HighGasValue.WriteButton.ImageIndex = 1
        LinearityControl_HighGasValue.WriteButton.Location = New System.Drawing.Point(56, 0)
        LinearityControl_HighGasValue.WriteButton.Name = "cmdWrite"
        LinearityControl_HighGasValue.WriteButton.Size = New System.Drawing.Size(22, 22)
        LinearityControl_HighGasValue.WriteButton.TabIndex = 3
        LinearityControl_HighGasValue.WriteButton.Visible = False
        '
        'LinearityControl_HighValve
        '
        LinearityControl_HighValve.Appearance = System.Windows.Forms.Appearance.Button
        LinearityControl_HighValve.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LinearityControl_HighValve.ForeColor = System.Drawing.Color.MediumBlue
        LinearityControl_HighValve.IOS = Nothing
        LinearityControl_HighValve.IsCheckedOnReadTrue = True
        LinearityControl_HighValve.Location = New System.Drawing.Point(16, 132)
        LinearityControl_HighValve.Name = "LinearityControl_HighValve"
        LinearityControl_HighValve.Size = New System.Drawing.Size(88, 36)
        LinearityControl_HighValve.TabIndex = 45
        LinearityControl_HighValve.TagNameToRead = "T.Stack.O2.Status.ValveOpen.High"
        LinearityControl_HighValve.TagNameToWrite = "T.Stack.O2.Control.OpenValve.High"
        LinearityControl_HighValve.Text = "High Valve Closed"
        LinearityControl_HighValve.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LinearityControl_HighValve.TextForFalseValue = "High Valve Closed"
        LinearityControl_HighValve.TextForTrueValue = "High Valve **OPEN**"
        LinearityControl_HighValve.ValueToWriteOnUncheck = "1"
        '
        'Label20
        '
        Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.Location = New System.Drawing.Point(108, 100)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(68, 24)
        Label20.TabIndex = 44
        Label20.Text = "Mid gas:"
        Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiEditBox5
        '
        HmiEditBox5.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        HmiEditBox5.CancelButton.ImageIndex = 2
        HmiEditBox5.CancelButton.Location = New System.Drawing.Point(78, 0)
        HmiEditBox5.CancelButton.Name = "cmdCancel"
        HmiEditBox5.CancelButton.Size = New System.Drawing.Size(22, 22)
        HmiEditBox5.CancelButton.TabIndex = 4
        HmiEditBox5.CancelButton.Visible = False
        HmiEditBox5.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiEditBox5.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        HmiEditBox5.DisplayBox.Location = New System.Drawing.Point(0, 0)
        HmiEditBox5.DisplayBox.Name = "lblDisplayBox"
        HmiEditBox5.DisplayBox.Size = New System.Drawing.Size(100, 22)
        HmiEditBox5.DisplayBox.TabIndex = 1
        HmiEditBox5.DisplayBox.Text = "999.99"
        HmiEditBox5.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        HmiEditBox5.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiEditBox5.EditBox.Location = New System.Drawing.Point(0, 0)
        HmiEditBox5.EditBox.Name = "txtEditBox"
        HmiEditBox5.EditBox.Size = New System.Drawing.Size(56, 22)
        HmiEditBox5.EditBox.TabIndex = 3
        HmiEditBox5.EditBox.Text = "EditBox"
        HmiEditBox5.EditBox.Visible = False
        HmiEditBox5.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        HmiEditBox5.EditButton.ImageIndex = 0
        HmiEditBox5.EditButton.Location = New System.Drawing.Point(78, 0)
        HmiEditBox5.EditButton.Name = "cmdEdit"
        HmiEditBox5.EditButton.Size = New System.Drawing.Size(22, 22)
        HmiEditBox5.EditButton.TabIndex = 2
        HmiEditBox5.EditButton.Visible = False
        HmiEditBox5.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        HmiEditBox5.EditDisplayBox.Name = "lblShortDisplayBox"
        HmiEditBox5.EditDisplayBox.Size = New System.Drawing.Size(78, 22)
        HmiEditBox5.EditDisplayBox.TabIndex = 1
        HmiEditBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiEditBox5.IOS = Nothing
        HmiEditBox5.Location = New System.Drawing.Point(176, 100)
        HmiEditBox5.Name = "HmiEditBox5"
        HmiEditBox5.Size = New System.Drawing.Size(100, 22)
        HmiEditBox5.TabIndex = 43
        HmiEditBox5.TagNameToRead = "T.Stack.O2.CGALin.RefGas.Mid"
        HmiEditBox5.TagNameToWrite = "T.Stack.O2.CGALin.RefGas.Mid"
        HmiEditBox5.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        HmiEditBox5.WriteButton.ImageIndex = 1
        HmiEditBox5.WriteButton.Location = New System.Drawing.Point(56, 0)
        HmiEditBox5.WriteButton.Name = "cmdWrite"
        HmiEditBox5.WriteButton.Size = New System.Drawing.Size(22, 22)
        HmiEditBox5.WriteButton.TabIndex = 3
        HmiEditBox5.WriteButton.Visible = False
        '
        'HmiLatchButton6
        '
        HmiLatchButton6.Appearance = System.Windows.Forms.Appearance.Button
        HmiLatchButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiLatchButton6.ForeColor = System.Drawing.Color.MediumBlue
        HmiLatchButton6.IOS = Nothing
        HmiLatchButton6.IsCheckedOnReadTrue = True
        HmiLatchButton6.Location = New System.Drawing.Point(16, 96)
        HmiLatchButton6.Name = "HmiLatchButton6"
        HmiLatchButton6.Size = New System.Drawing.Size(88, 36)
        HmiLatchButton6.TabIndex = 42
        HmiLatchButton6.TagNameToRead = "T.Stack.O2.Status.ValveOpen.Mid"
        HmiLatchButton6.TagNameToWrite = "T.Stack.O2.Control.OpenValve.Mid"
        HmiLatchButton6.Text = "Mid Valve Closed"
        HmiLatchButton6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        HmiLatchButton6.TextForFalseValue = "Mid Valve Closed"
        HmiLatchButton6.TextForTrueValue = "Mid Valve **OPEN**"
        HmiLatchButton6.ValueToWriteOnUncheck = "1"
        '
        'Label18
        '
        Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.Location = New System.Drawing.Point(108, 64)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(68, 24)
        Label18.TabIndex = 41
        Label18.Text = "Low gas:"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiEditBox3
        '
        HmiEditBox3.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        HmiEditBox3.CancelButton.ImageIndex = 2
        HmiEditBox3.CancelButton.Location = New System.Drawing.Point(78, 0)
        HmiEditBox3.CancelButton.Name = "cmdCancel"
        HmiEditBox3.CancelButton.Size = New System.Drawing.Size(22, 22)
        HmiEditBox3.CancelButton.TabIndex = 4
        HmiEditBox3.CancelButton.Visible = False
        HmiEditBox3.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiEditBox3.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        HmiEditBox3.DisplayBox.Location = New System.Drawing.Point(0, 0)
        HmiEditBox3.DisplayBox.Name = "lblDisplayBox"
        HmiEditBox3.DisplayBox.Size = New System.Drawing.Size(100, 22)
        HmiEditBox3.DisplayBox.TabIndex = 1
        HmiEditBox3.DisplayBox.Text = "999.99"
        HmiEditBox3.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        HmiEditBox3.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiEditBox3.EditBox.Location = New System.Drawing.Point(0, 0)
        HmiEditBox3.EditBox.Name = "txtEditBox"
        HmiEditBox3.EditBox.Size = New System.Drawing.Size(56, 22)
        HmiEditBox3.EditBox.TabIndex = 3
        HmiEditBox3.EditBox.Text = "EditBox"
        HmiEditBox3.EditBox.Visible = False
        HmiEditBox3.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        HmiEditBox3.EditButton.ImageIndex = 0
        HmiEditBox3.EditButton.Location = New System.Drawing.Point(78, 0)
        HmiEditBox3.EditButton.Name = "cmdEdit"
        HmiEditBox3.EditButton.Size = New System.Drawing.Size(22, 22)
        HmiEditBox3.EditButton.TabIndex = 2
        HmiEditBox3.EditButton.Visible = False
        HmiEditBox3.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        HmiEditBox3.EditDisplayBox.Name = "lblShortDisplayBox"
        HmiEditBox3.EditDisplayBox.Size = New System.Drawing.Size(78, 22)
        HmiEditBox3.EditDisplayBox.TabIndex = 1
        HmiEditBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiEditBox3.IOS = Nothing
        HmiEditBox3.Location = New System.Drawing.Point(176, 64)
        HmiEditBox3.Name = "HmiEditBox3"
        HmiEditBox3.Size = New System.Drawing.Size(100, 22)
        HmiEditBox3.TabIndex = 40
        HmiEditBox3.TagNameToRead = "T.Stack.O2.CGALin.RefGas.Low"
        HmiEditBox3.TagNameToWrite = "T.Stack.O2.CGALin.RefGas.Low"
        HmiEditBox3.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        HmiEditBox3.WriteButton.ImageIndex = 1
        HmiEditBox3.WriteButton.Location = New System.Drawing.Point(56, 0)
        HmiEditBox3.WriteButton.Name = "cmdWrite"
        HmiEditBox3.WriteButton.Size = New System.Drawing.Size(22, 22)
        HmiEditBox3.WriteButton.TabIndex = 3
        HmiEditBox3.WriteButton.Visible = False
        '
        'HmiLatchButton5
        '
        HmiLatchButton5.Appearance = System.Windows.Forms.Appearance.Button
        HmiLatchButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiLatchButton5.ForeColor = System.Drawing.Color.MediumBlue
        HmiLatchButton5.IOS = Nothing
        HmiLatchButton5.IsCheckedOnReadTrue = True
        HmiLatchButton5.Location = New System.Drawing.Point(16, 60)
        HmiLatchButton5.Name = "HmiLatchButton5"
        HmiLatchButton5.Size = New System.Drawing.Size(88, 36)
        HmiLatchButton5.TabIndex = 36
        HmiLatchButton5.TagNameToRead = "T.Stack.O2.Status.ValveOpen.Low"
        HmiLatchButton5.TagNameToWrite = "T.Stack.O2.Control.OpenValve.Low"
        HmiLatchButton5.Text = "Low Valve Closed"
        HmiLatchButton5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        HmiLatchButton5.TextForFalseValue = "Low Valve Closed"
        HmiLatchButton5.TextForTrueValue = "Low Valve **OPEN**"
        HmiLatchButton5.ValueToWriteOnUncheck = "1"
        '
        'HmiMultiStateLabel6
        '
        HmiMultiStateLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiMultiStateLabel6.ForeColorFlashOff = System.Drawing.SystemColors.ControlText
        HmiMultiStateLabel6.IOS = Nothing
        HmiMultiStateLabel6.Location = New System.Drawing.Point(360, 57)
        HmiMultiStateLabel6.Name = "HmiMultiStateLabel6"
        HmiMultiStateLabel6.Size = New System.Drawing.Size(204, 28)
        HmiLabelStateDefinition17.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition17.ForeColor = System.Drawing.SystemColors.ControlText
        HmiLabelStateDefinition17.TagValue = "0"
        HmiLabelStateDefinition17.Text = "* Must be out of service to start a CGA/linearity or open cylinder gas valves"
        HmiLabelStateDefinition18.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition18.ForeColor = System.Drawing.SystemColors.ControlText
        HmiLabelStateDefinition18.TagValue = "1"
        HmiLabelStateDefinition18.Text = "CEMS is out of service"
        HmiMultiStateLabel6.States.Add(HmiLabelStateDefinition17)
        HmiMultiStateLabel6.States.Add(HmiLabelStateDefinition18)
        HmiMultiStateLabel6.TabIndex = 53
        HmiMultiStateLabel6.TagNameToRead = ""
        HmiMultiStateLabel6.Text = "* Must be out of service to start a CGA/ linearity or open cylinder gas valves"
        '
        'HmiTimeLabel1
        '
        HmiTimeLabel1.DisplayFormat = "yyyy/MM/dd HH:mm:ss"
        HmiTimeLabel1.ForeColor = System.Drawing.Color.MediumBlue
        HmiTimeLabel1.IOS = Nothing
        HmiTimeLabel1.Location = New System.Drawing.Point(416, 4)
        HmiTimeLabel1.Name = "HmiTimeLabel1"
        HmiTimeLabel1.Size = New System.Drawing.Size(148, 20)
        HmiTimeLabel1.TabIndex = 54
        HmiTimeLabel1.TagNameForDay = "T.PLCClock.Day"
        HmiTimeLabel1.TagNameForHour = "T.PLCClock.Hour"
        HmiTimeLabel1.TagNameForMinute = "T.PLCClock.Minute"
        HmiTimeLabel1.TagNameForMonth = "T.PLCClock.Month"
        HmiTimeLabel1.TagNameForSecond = "T.PLCClock.Second"
        HmiTimeLabel1.TagNameForYear = "T.PLCClock.Year"
        HmiTimeLabel1.Text = "0000/00/00 00:00:00"
        HmiTimeLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'HmiLatchButton1
        '
        HmiLatchButton1.Appearance = System.Windows.Forms.Appearance.Button
        HmiLatchButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiLatchButton1.ForeColor = System.Drawing.Color.MediumBlue
        HmiLatchButton1.IOS = Nothing
        HmiLatchButton1.IsCheckedOnReadTrue = True
        HmiLatchButton1.Location = New System.Drawing.Point(360, 31)
        HmiLatchButton1.Name = "HmiLatchButton1"
        HmiLatchButton1.Size = New System.Drawing.Size(132, 24)
        HmiLatchButton1.TabIndex = 190
        HmiLatchButton1.TagNameToRead = "T.Stack.Status.OutOfService"
        HmiLatchButton1.TagNameToWrite = "T.Stack.Control.OutOfService"
        HmiLatchButton1.Text = "** Out of Service **"
        HmiLatchButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        HmiLatchButton1.TextForFalseValue = "In Service"
        HmiLatchButton1.TextForTrueValue = "** Out of Service **"
        HmiLatchButton1.ValueToWriteOnUncheck = "1"
        '
        'HmiMultiStateLabel43
        '
        HmiMultiStateLabel43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiMultiStateLabel43.ForeColor = System.Drawing.Color.RosyBrown
        HmiMultiStateLabel43.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel43.IOS = Nothing
        HmiMultiStateLabel43.Location = New System.Drawing.Point(168, 4)
        HmiMultiStateLabel43.Name = "HmiMultiStateLabel43"
        HmiMultiStateLabel43.Size = New System.Drawing.Size(140, 16)
        HmiLabelStateDefinition19.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition19.ForeColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition19.TagValue = "0"
        HmiLabelStateDefinition19.Text = "Analyzer Out of Range"
        HmiLabelStateDefinition20.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition20.Flash = True
        HmiLabelStateDefinition20.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition20.TagValue = "1"
        HmiLabelStateDefinition20.Text = "Analyzer Out of Range"
        HmiMultiStateLabel43.States.Add(HmiLabelStateDefinition19)
        HmiMultiStateLabel43.States.Add(HmiLabelStateDefinition20)
        HmiMultiStateLabel43.TabIndex = 191
        HmiMultiStateLabel43.TagNameToRead = "T.Stack.O2.OutOfRange"
        HmiMultiStateLabel43.Text = "Analyzer Out of Range"
        '
        'AnalyzerFaultLabel
        '
        AnalyzerFaultLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AnalyzerFaultLabel.ForeColor = System.Drawing.Color.RosyBrown
        AnalyzerFaultLabel.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        AnalyzerFaultLabel.IOS = Nothing
        AnalyzerFaultLabel.Location = New System.Drawing.Point(168, 20)
        AnalyzerFaultLabel.Name = "AnalyzerFaultLabel"
        AnalyzerFaultLabel.Size = New System.Drawing.Size(140, 16)
        HmiLabelStateDefinition21.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition21.ForeColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition21.TagValue = "0"
        HmiLabelStateDefinition21.Text = "Analyzer Fault"
        HmiLabelStateDefinition22.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition22.Flash = True
        HmiLabelStateDefinition22.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition22.TagValue = "1"
        HmiLabelStateDefinition22.Text = "Analyzer Fault"
        AnalyzerFaultLabel.States.Add(HmiLabelStateDefinition21)
        AnalyzerFaultLabel.States.Add(HmiLabelStateDefinition22)
        AnalyzerFaultLabel.TabIndex = 192
        AnalyzerFaultLabel.TagNameToRead = "T.Stack.O2.AnalyzerFault"
        AnalyzerFaultLabel.Text = "Analyzer Fault"
        '
        'HmiMultiStateLabel4
        '
        HmiMultiStateLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiMultiStateLabel4.ForeColor = System.Drawing.Color.RosyBrown
        HmiMultiStateLabel4.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabel4.IOS = Nothing
        HmiMultiStateLabel4.Location = New System.Drawing.Point(120, 36)
        HmiMultiStateLabel4.Name = "HmiMultiStateLabel4"
        HmiMultiStateLabel4.Size = New System.Drawing.Size(180, 16)
        HmiLabelStateDefinition23.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition23.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition23.TagValue = "0"
        HmiLabelStateDefinition23.Text = "Good"
        HmiLabelStateDefinition24.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition24.Flash = True
        HmiLabelStateDefinition24.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition24.TagValue = "11"
        HmiLabelStateDefinition24.Text = "Out of control"
        HmiLabelStateDefinition25.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition25.Flash = True
        HmiLabelStateDefinition25.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition25.TagValue = "12"
        HmiLabelStateDefinition25.Text = "Out of control"
        HmiLabelStateDefinition26.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition26.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition26.TagValue = "13"
        HmiLabelStateDefinition26.Text = "Process Down"
        HmiLabelStateDefinition27.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition27.Flash = True
        HmiLabelStateDefinition27.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition27.TagValue = "14"
        HmiLabelStateDefinition27.Text = "Cal Check In Progress"
        HmiLabelStateDefinition28.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition28.Flash = True
        HmiLabelStateDefinition28.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition28.TagValue = "15"
        HmiLabelStateDefinition28.Text = "Maintenance"
        HmiLabelStateDefinition29.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition29.Flash = True
        HmiLabelStateDefinition29.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition29.TagValue = "16"
        HmiLabelStateDefinition29.Text = "Analyzer Malfunction"
        HmiLabelStateDefinition30.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition30.Flash = True
        HmiLabelStateDefinition30.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition30.TagValue = "17"
        HmiLabelStateDefinition30.Text = "Analyzer Malfunction"
        HmiLabelStateDefinition31.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition31.Flash = True
        HmiLabelStateDefinition31.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition31.TagValue = "18"
        HmiLabelStateDefinition31.Text = "Error: MC18"
        HmiLabelStateDefinition32.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition32.Flash = True
        HmiLabelStateDefinition32.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition32.TagValue = "19"
        HmiLabelStateDefinition32.Text = "Sample Handling Fault"
        HmiLabelStateDefinition33.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition33.Flash = True
        HmiLabelStateDefinition33.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition33.TagValue = "20"
        HmiLabelStateDefinition33.Text = "Maintenance"
        HmiLabelStateDefinition34.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition34.Flash = True
        HmiLabelStateDefinition34.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition34.TagValue = "21"
        HmiLabelStateDefinition34.Text = "Error: MC21"
        HmiLabelStateDefinition35.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition35.Flash = True
        HmiLabelStateDefinition35.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition35.TagValue = "23"
        HmiLabelStateDefinition35.Text = "Process Down - Share"
        HmiLabelStateDefinition36.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition36.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition36.TagValue = "24"
        HmiLabelStateDefinition36.Text = "Share - other train in cal"
        HmiLabelStateDefinition37.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition37.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition37.TagValue = "25"
        HmiLabelStateDefinition37.Text = "Backflush"
        HmiLabelStateDefinition38.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition38.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition38.TagValue = "29"
        HmiLabelStateDefinition38.Text = "Process Down - cal in progress"
        HmiLabelStateDefinition39.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition39.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition39.TagValue = "30"
        HmiLabelStateDefinition39.Text = "Share"
        HmiLabelStateDefinition40.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition40.Flash = True
        HmiLabelStateDefinition40.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition40.TagValue = "31"
        HmiLabelStateDefinition40.Text = "Out Of Range"
        HmiLabelStateDefinition41.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition41.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition41.TagValue = "32"
        HmiLabelStateDefinition41.Text = "Process Down - out of range"
        HmiLabelStateDefinition42.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition42.Flash = True
        HmiLabelStateDefinition42.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition42.TagValue = "33"
        HmiLabelStateDefinition42.Text = "Data Not QA"
        HmiLabelStateDefinition43.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition43.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition43.TagValue = "35"
        HmiLabelStateDefinition43.Text = "Replaced with 200%"
        HmiLabelStateDefinition44.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition44.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition44.TagValue = "36"
        HmiLabelStateDefinition44.Text = "Replaced with 200%"
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition23)
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition24)
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition25)
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition26)
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition27)
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition28)
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition29)
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition30)
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition31)
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition32)
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition33)
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition34)
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition35)
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition36)
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition37)
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition38)
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition39)
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition40)
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition41)
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition42)
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition43)
        HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition44)
        HmiMultiStateLabel4.TabIndex = 196
        HmiMultiStateLabel4.TagNameToRead = "T.Stack.O2.MC"
        HmiMultiStateLabel4.Text = "<monitor code>"
        '
        'HmiLabel7
        '
        HmiLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiLabel7.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabel7.IOS = Nothing
        HmiLabel7.Location = New System.Drawing.Point(120, 62)
        HmiLabel7.Name = "HmiLabel7"
        HmiLabel7.Size = New System.Drawing.Size(73, 20)
        HmiLabel7.TabIndex = 198
        HmiLabel7.TagNameToRead = "T.Stack.O2.ValueNonCalCorrected"
        HmiLabel7.Text = "999.99"
        HmiLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(4, 62)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(116, 20)
        Label1.TabIndex = 197
        Label1.Text = "Non-cal corrected:"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AnalyzerMeasUnits2
        '
        AnalyzerMeasUnits2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AnalyzerMeasUnits2.Location = New System.Drawing.Point(197, 62)
        AnalyzerMeasUnits2.Name = "AnalyzerMeasUnits2"
        AnalyzerMeasUnits2.Size = New System.Drawing.Size(40, 20)
        AnalyzerMeasUnits2.TabIndex = 199
        AnalyzerMeasUnits2.Text = "ppm"
        AnalyzerMeasUnits2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label24.Location = New System.Drawing.Point(7, 93)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(105, 19)
        Label24.TabIndex = 295
        Label24.Text = "Stack Status:"
        '
        'HmiMultiStateLabel5
        '
        HmiMultiStateLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiMultiStateLabel5.ForeColor = System.Drawing.Color.RosyBrown
        HmiMultiStateLabel5.ForeColorFlashOff = System.Drawing.Color.Empty
        HmiMultiStateLabel5.IOS = Nothing
        HmiMultiStateLabel5.Location = New System.Drawing.Point(109, 82)
        HmiMultiStateLabel5.Name = "HmiMultiStateLabel5"
        HmiMultiStateLabel5.Size = New System.Drawing.Size(331, 38)
        HmiLabelStateDefinition45.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition45.ForeColor = System.Drawing.SystemColors.ControlText
        HmiLabelStateDefinition45.TagValue = "0"
        HmiLabelStateDefinition45.Text = "STACK IN SERVICE"
        HmiLabelStateDefinition46.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition46.ForeColor = System.Drawing.Color.Blue
        HmiLabelStateDefinition46.TagValue = "1"
        HmiLabelStateDefinition46.Text = "STACK OUT OF SERVICE"
        HmiLabelStateDefinition47.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition47.Flash = True
        HmiLabelStateDefinition47.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition47.TagValue = "2"
        HmiLabelStateDefinition47.Text = "STACK NOX – CO ZERO / O2 SPAN VALVE ON"
        HmiLabelStateDefinition48.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition48.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition48.TagValue = "3"
        HmiLabelStateDefinition48.Text = "STACK NOX – CO ZERO / O2 SPAN CAL READ"
        HmiLabelStateDefinition49.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition49.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition49.TagValue = "4"
        HmiLabelStateDefinition49.Text = "STACK O2 ZERO / LOW NOX – LOW CO SPAN VALVE ON"
        HmiLabelStateDefinition50.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition50.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition50.TagValue = "5"
        HmiLabelStateDefinition50.Text = "STACK O2 ZERO / LOW NOX – LOW CO SPAN CAL READ"
        HmiLabelStateDefinition51.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition51.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition51.TagValue = "6"
        HmiLabelStateDefinition51.Text = "STACK HIGH NOX – HIGH CO SPAN VALVE ON"
        HmiLabelStateDefinition52.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition52.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition52.TagValue = "7"
        HmiLabelStateDefinition52.Text = "STACK HIGH NOX – HIGH CO SPAN CAL READ"
        HmiLabelStateDefinition53.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition53.ForeColor = System.Drawing.SystemColors.ControlText
        HmiLabelStateDefinition53.TagValue = "8"
        HmiLabelStateDefinition53.Text = "STACK CAL COMPLETE"
        HmiLabelStateDefinition54.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition54.ForeColor = System.Drawing.SystemColors.ControlText
        HmiLabelStateDefinition54.TagValue = "9"
        HmiLabelStateDefinition54.Text = "STACK CAL DONE DELAY"
        HmiLabelStateDefinition55.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition55.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition55.TagValue = "10"
        HmiLabelStateDefinition55.Text = "STACK BACKFLUSH MODE"
        HmiLabelStateDefinition56.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition56.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition56.TagValue = "11"
        HmiLabelStateDefinition56.Text = "STACK RETURN TO SERVICE DELAY"
        HmiLabelStateDefinition57.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition57.ForeColor = System.Drawing.Color.Blue
        HmiLabelStateDefinition57.TagValue = "12"
        HmiLabelStateDefinition57.Text = "STACK LOW NOX LOW CGA VALVE ON"
        HmiLabelStateDefinition58.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition58.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition58.TagValue = "13"
        HmiLabelStateDefinition58.Text = "STACK LOW NOX MID CGA VALVE ON"
        HmiLabelStateDefinition59.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition59.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition59.TagValue = "14"
        HmiLabelStateDefinition59.Text = "STACK HIGH NOX LOW LINEARITY VALVE ON"
        HmiLabelStateDefinition60.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition60.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition60.TagValue = "15"
        HmiLabelStateDefinition60.Text = "STACK HIGH NOX MID LINEARITY VALVE ON"
        HmiLabelStateDefinition61.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition61.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition61.TagValue = "16"
        HmiLabelStateDefinition61.Text = "STACK HIGH NOX HIGH LINEARITY VALVE ON"
        HmiLabelStateDefinition62.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition62.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition62.TagValue = "17"
        HmiLabelStateDefinition62.Text = "STACK LOW CO LOW CGA VALVE ON"
        HmiLabelStateDefinition63.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition63.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition63.TagValue = "18"
        HmiLabelStateDefinition63.Text = "STACK LOW CO MID CGA VALVE ON"
        HmiLabelStateDefinition64.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition64.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition64.TagValue = "19"
        HmiLabelStateDefinition64.Text = "STACK O2 LOW LINEARITY VALVE ON"
        HmiLabelStateDefinition65.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition65.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition65.TagValue = "20"
        HmiLabelStateDefinition65.Text = "STACK O2 MID LINEARITY VALVE ON"
        HmiLabelStateDefinition66.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition66.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition66.TagValue = "21"
        HmiLabelStateDefinition66.Text = "STACK O2 HIGH LINEARITY VALVE ON"
        HmiLabelStateDefinition67.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition67.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition67.TagValue = "22"
        HmiLabelStateDefinition67.Text = "STACK HIGH CO LOW CGA VALVE ON"
        HmiLabelStateDefinition68.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition68.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition68.TagValue = "23"
        HmiLabelStateDefinition68.Text = "STACK HIGH CO MID CGA VALVE ON"
        HmiLabelStateDefinition69.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition69.ForeColor = System.Drawing.Color.Blue
        HmiLabelStateDefinition69.TagValue = "24"
        HmiLabelStateDefinition69.Text = "SPARE"
        HmiLabelStateDefinition70.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition70.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition70.TagValue = "25"
        HmiLabelStateDefinition70.Text = "SPARE"
        HmiLabelStateDefinition71.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition71.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition71.TagValue = "26"
        HmiLabelStateDefinition71.Text = "SPARE"
        HmiLabelStateDefinition72.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition72.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition72.TagValue = "27"
        HmiLabelStateDefinition72.Text = "SPARE"
        HmiLabelStateDefinition73.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition73.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition73.TagValue = "28"
        HmiLabelStateDefinition73.Text = "SPARE"
        HmiLabelStateDefinition74.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition74.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition74.TagValue = "29"
        HmiLabelStateDefinition74.Text = "SPARE"
        HmiLabelStateDefinition75.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition75.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition75.TagValue = "30"
        HmiLabelStateDefinition75.Text = "STACK LINEARITY/CGA LOW 1 VALVE ON"
        HmiLabelStateDefinition76.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition76.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition76.TagValue = "31"
        HmiLabelStateDefinition76.Text = "STACK LINEARITY/CGA LOW 1 READ"
        HmiLabelStateDefinition77.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition77.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition77.TagValue = "32"
        HmiLabelStateDefinition77.Text = "STACK LINEARITY/CGA MID 1 VALVE ON"
        HmiLabelStateDefinition78.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition78.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition78.TagValue = "33"
        HmiLabelStateDefinition78.Text = "STACK LINEARITY/CGA MID 1 READ"
        HmiLabelStateDefinition79.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition79.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition79.TagValue = "34"
        HmiLabelStateDefinition79.Text = "STACK LINEARITY/CGA HIGH 1 VALVE ON"
        HmiLabelStateDefinition80.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition80.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition80.TagValue = "35"
        HmiLabelStateDefinition80.Text = "STACK LINEARITY/CGA HIGH 1 READ"
        HmiLabelStateDefinition81.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition81.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition81.TagValue = "36"
        HmiLabelStateDefinition81.Text = "STACK LINEARITY/CGA LOW 2 VALVE ON"
        HmiLabelStateDefinition82.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition82.ForeColor = System.Drawing.Color.Blue
        HmiLabelStateDefinition82.TagValue = "37"
        HmiLabelStateDefinition82.Text = "STACK LINEARITY/CGA LOW 2 READ"
        HmiLabelStateDefinition83.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition83.ForeColor = System.Drawing.Color.Blue
        HmiLabelStateDefinition83.TagValue = "38"
        HmiLabelStateDefinition83.Text = "STACK LINEARITY/CGA MID 2 VALVE ON"
        HmiLabelStateDefinition84.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition84.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition84.TagValue = "39"
        HmiLabelStateDefinition84.Text = "STACK LINEARITY/CGA MID 2 READ"
        HmiLabelStateDefinition85.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition85.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition85.TagValue = "40"
        HmiLabelStateDefinition85.Text = "STACK LINEARITY/CGA HIGH 2 VALVE ON"
        HmiLabelStateDefinition86.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition86.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition86.TagValue = "41"
        HmiLabelStateDefinition86.Text = "STACK LINEARITY/CGA HIGH 2 READ"
        HmiLabelStateDefinition87.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition87.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition87.TagValue = "42"
        HmiLabelStateDefinition87.Text = "STACK LINEARITY/CGA LOW 3 VALVE ON"
        HmiLabelStateDefinition88.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition88.ForeColor = System.Drawing.Color.Blue
        HmiLabelStateDefinition88.TagValue = "43"
        HmiLabelStateDefinition88.Text = "STACK LINEARITY/CGA LOW 3 READ"
        HmiLabelStateDefinition89.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition89.ForeColor = System.Drawing.Color.Blue
        HmiLabelStateDefinition89.TagValue = "44"
        HmiLabelStateDefinition89.Text = "STACK LINEARITY/CGA MID 3 VALVE ON"
        HmiLabelStateDefinition90.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition90.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition90.TagValue = "45"
        HmiLabelStateDefinition90.Text = "STACK LINEARITY/CGA MID 3 READ"
        HmiLabelStateDefinition91.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition91.ForeColor = System.Drawing.Color.Blue
        HmiLabelStateDefinition91.TagValue = "46"
        HmiLabelStateDefinition91.Text = "STACK LINEARITY/CGA HIGH 3 VALVE ON"
        HmiLabelStateDefinition92.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition92.ForeColor = System.Drawing.Color.Green
        HmiLabelStateDefinition92.TagValue = "47"
        HmiLabelStateDefinition92.Text = "STACK LINEARITY/CGA HIGH 3 READ"
        HmiLabelStateDefinition93.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition93.ForeColor = System.Drawing.SystemColors.ControlText
        HmiLabelStateDefinition93.TagValue = "48"
        HmiLabelStateDefinition93.Text = "STACK LINEARITY/CGA COMPLETE"
        HmiLabelStateDefinition94.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition94.ForeColor = System.Drawing.SystemColors.ControlText
        HmiLabelStateDefinition94.TagValue = "49"
        HmiLabelStateDefinition94.Text = "STACK LINEARITY/CGA DONE DELAY"
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition45)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition46)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition47)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition48)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition49)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition50)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition51)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition52)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition53)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition54)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition55)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition56)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition57)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition58)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition59)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition60)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition61)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition62)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition63)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition64)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition65)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition66)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition67)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition68)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition69)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition70)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition71)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition72)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition73)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition74)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition75)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition76)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition77)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition78)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition79)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition80)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition81)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition82)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition83)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition84)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition85)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition86)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition87)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition88)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition89)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition90)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition91)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition92)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition93)
        HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition94)
        HmiMultiStateLabel5.TabIndex = 297
        HmiMultiStateLabel5.TagNameToRead = "T.Stack.Status.StackStatus"
        HmiMultiStateLabel5.Text = "Stack Status"
        HmiMultiStateLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel6
        '
        HmiLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HmiLabel6.ForeColor = System.Drawing.Color.Green
        HmiLabel6.IOS = Nothing
        HmiLabel6.Location = New System.Drawing.Point(446, 93)
        HmiLabel6.Name = "HmiLabel6"
        HmiLabel6.Size = New System.Drawing.Size(58, 24)
        HmiLabel6.TabIndex = 298
        HmiLabel6.TagNameToRead = "T.Stack.Status.TimeLeft"
        HmiLabel6.Text = "999.99"
        HmiLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Screen_Analyzer
        '
        Me.Controls.Add(HmiLabel6)
        Me.Controls.Add(HmiMultiStateLabel5)
        Me.Controls.Add(Label24)
        Me.Controls.Add(AnalyzerMeasUnits2)
        Me.Controls.Add(HmiLabel7)
        Me.Controls.Add(Label1)
        Me.Controls.Add(HmiMultiStateLabel4)
        Me.Controls.Add(AnalyzerFaultLabel)
        Me.Controls.Add(HmiMultiStateLabel43)
        Me.Controls.Add(HmiLatchButton1)
        Me.Controls.Add(HmiTimeLabel1)
        Me.Controls.Add(HmiMultiStateLabel6)
        Me.Controls.Add(LinearityControlGroupBox)
        Me.Controls.Add(GroupBox3)
        Me.Controls.Add(HmiMultiStateLabel1)
        Me.Controls.Add(MostRecentLinearityGroupBox)
        Me.Controls.Add(GroupBox1)
        Me.Controls.Add(HmiLabel1)
        Me.Controls.Add(AnalyzerMeasUnits)
        Me.Controls.Add(ScreenTitle)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Screen_Analyzer"
        Me.Size = New System.Drawing.Size(753, 576)
        GroupBox1.ResumeLayout(False)
        MostRecentLinearityGroupBox.ResumeLayout(False)
        GroupBox3.ResumeLayout(False)
        LinearityControlGroupBox.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
