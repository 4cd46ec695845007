Partial Public Class Screen_Overview
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Window Form Designer
    'It can be modified using the Window Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim HmiMultiStateLabelState1 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState2 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState3 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState4 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState5 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState6 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState7 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState8 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState9 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState10 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState11 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState12 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState13 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState14 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState15 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState16 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState17 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState18 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState19 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState20 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState21 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState22 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState23 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState24 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState25 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState26 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState27 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState28 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState29 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState30 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState31 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState32 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState33 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState34 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState35 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState36 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState37 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState38 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState39 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState40 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState41 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState42 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState43 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState44 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState45 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState46 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState47 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState48 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState49 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState50 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState51 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState52 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState53 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState54 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState55 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState56 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState57 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState58 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState59 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState60 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState61 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState62 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState63 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState64 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState65 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState66 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState67 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState68 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState69 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState70 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState71 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState72 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiMultiStateLabelState73 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Me.ScreenTitle = New System.Windows.Forms.Label
        Me.HmiLabel3 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.HmiLabel4 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.HmiLabel5 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.HmiLabel6 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label12 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel2 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label15 = New System.Windows.Forms.Label
        Me.HmiFlashControl1 = New Privelin.Realview.HMIControls.HMIFlashControl(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.HmiLatchButton2 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.HmiLatchButton1 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.HmiMomentaryButton4 = New Privelin.Realview.HMIControls.HMIMomentaryButton
        Me.HmiMomentaryButton5 = New Privelin.Realview.HMIControls.HMIMomentaryButton
        Me.HmiMomentaryButton6 = New Privelin.Realview.HMIControls.HMIMomentaryButton
        Me.Label24 = New System.Windows.Forms.Label
        Me.HmiTimeLabel1 = New Privelin.Realview.HMIControls.HMITimeLabel
        Me.HmiMultiStateLabel1 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel4 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel5 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel8 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel9 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label18 = New System.Windows.Forms.Label
        Me.HmiLatchButton5 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.HmiMultiStateLabel15 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label27 = New System.Windows.Forms.Label
        Me.HmiLabel13 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label28 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel3 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.HmiLabel1 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.HmiLabel2 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label6 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel6 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label13 = New System.Windows.Forms.Label
        Me.HmiLabel7 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label14 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel7 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label16 = New System.Windows.Forms.Label
        Me.HmiLabel8 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.HmiLabel9 = New Privelin.Realview.HMIControls.HMILabel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.HmiLatchButton4 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.HmiMultiStateLabel20 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel10 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label20 = New System.Windows.Forms.Label
        Me.HmiLabel10 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label21 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel11 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label22 = New System.Windows.Forms.Label
        Me.HmiLabel11 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label23 = New System.Windows.Forms.Label
        Me.U1Label24 = New System.Windows.Forms.Label
        Me.U1HmiLabel12 = New Privelin.Realview.HMIControls.HMILabel
        Me.U1Label25 = New System.Windows.Forms.Label
        Me.U2Label26 = New System.Windows.Forms.Label
        Me.U2HmiLabel14 = New Privelin.Realview.HMIControls.HMILabel
        Me.U2Label29 = New System.Windows.Forms.Label
        Me.U1Label30 = New System.Windows.Forms.Label
        Me.U1HmiLabel15 = New Privelin.Realview.HMIControls.HMILabel
        Me.U1Label31 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel12 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label32 = New System.Windows.Forms.Label
        Me.HmiLabel16 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label33 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel13 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label34 = New System.Windows.Forms.Label
        Me.HmiLabel17 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label35 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel14 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label36 = New System.Windows.Forms.Label
        Me.HmiLabel18 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label37 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel16 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label38 = New System.Windows.Forms.Label
        Me.HmiLabel19 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label39 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel17 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label40 = New System.Windows.Forms.Label
        Me.HmiLabel20 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label41 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel18 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label42 = New System.Windows.Forms.Label
        Me.HmiLabel21 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label43 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel19 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label44 = New System.Windows.Forms.Label
        Me.HmiLabel22 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label45 = New System.Windows.Forms.Label
        Me.U1HmiMultiStateLabel20 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.U1Label46 = New System.Windows.Forms.Label
        Me.U1HmiLabel23 = New Privelin.Realview.HMIControls.HMILabel
        Me.U1Label47 = New System.Windows.Forms.Label
        Me.HmiLabel12 = New Privelin.Realview.HMIControls.HMILabel
        Me.HmiMultiStateLabel22 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiLatchButton3 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ScreenTitle
        '
        Me.ScreenTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScreenTitle.Location = New System.Drawing.Point(0, 0)
        Me.ScreenTitle.Name = "ScreenTitle"
        Me.ScreenTitle.Size = New System.Drawing.Size(244, 28)
        Me.ScreenTitle.TabIndex = 55
        Me.ScreenTitle.Text = "Overview - Unit 2"
        '
        'HmiLabel3
        '
        Me.HmiLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel3.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel3.IOS = Nothing
        Me.HmiLabel3.Location = New System.Drawing.Point(184, 88)
        Me.HmiLabel3.Name = "HmiLabel3"
        Me.HmiLabel3.Size = New System.Drawing.Size(64, 20)
        Me.HmiLabel3.TabIndex = 69
        Me.HmiLabel3.TagNameToRead = "T.Stack.NOx.Value"
        Me.HmiLabel3.Text = "9999.99"
        Me.HmiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(180, 20)
        Me.Label3.TabIndex = 68
        Me.Label3.Text = "Stack NOx"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(252, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 20)
        Me.Label5.TabIndex = 71
        Me.Label5.Text = "ppm"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(252, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 20)
        Me.Label7.TabIndex = 75
        Me.Label7.Text = "%"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel4
        '
        Me.HmiLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel4.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel4.IOS = Nothing
        Me.HmiLabel4.Location = New System.Drawing.Point(184, 128)
        Me.HmiLabel4.Name = "HmiLabel4"
        Me.HmiLabel4.Size = New System.Drawing.Size(64, 20)
        Me.HmiLabel4.TabIndex = 74
        Me.HmiLabel4.TagNameToRead = "T.Stack.O2.Value"
        Me.HmiLabel4.Text = "9999.99"
        Me.HmiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(4, 128)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(180, 20)
        Me.Label8.TabIndex = 73
        Me.Label8.Text = "Stack O2"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(252, 108)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 20)
        Me.Label9.TabIndex = 78
        Me.Label9.Text = "ppm"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel5
        '
        Me.HmiLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel5.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel5.IOS = Nothing
        Me.HmiLabel5.Location = New System.Drawing.Point(184, 108)
        Me.HmiLabel5.Name = "HmiLabel5"
        Me.HmiLabel5.Size = New System.Drawing.Size(64, 20)
        Me.HmiLabel5.TabIndex = 77
        Me.HmiLabel5.TagNameToRead = "T.Stack.CO.Value"
        Me.HmiLabel5.Text = "9999.99"
        Me.HmiLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 108)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(180, 20)
        Me.Label10.TabIndex = 76
        Me.Label10.Text = "Stack CO"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(252, 256)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 20)
        Me.Label11.TabIndex = 81
        Me.Label11.Text = "°F"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel6
        '
        Me.HmiLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel6.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel6.IOS = Nothing
        Me.HmiLabel6.Location = New System.Drawing.Point(156, 256)
        Me.HmiLabel6.Name = "HmiLabel6"
        Me.HmiLabel6.Size = New System.Drawing.Size(92, 20)
        Me.HmiLabel6.TabIndex = 80
        Me.HmiLabel6.TagNameToRead = "T.Stack.Status.HSLTemp1.Control.Value"
        Me.HmiLabel6.Text = "9999.99"
        Me.HmiLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 256)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(180, 20)
        Me.Label12.TabIndex = 79
        Me.Label12.Text = "Stack HSL 1 Temp"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiMultiStateLabel2
        '
        Me.HmiMultiStateLabel2.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel2.ForeColorFlashOff = System.Drawing.SystemColors.ControlText
        Me.HmiMultiStateLabel2.IOS = Nothing
        Me.HmiMultiStateLabel2.Location = New System.Drawing.Point(116, 32)
        Me.HmiMultiStateLabel2.Name = "HmiMultiStateLabel2"
        Me.HmiMultiStateLabel2.Size = New System.Drawing.Size(156, 20)
        HmiMultiStateLabelState1.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState1.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelState1.TagValue = "0"
        HmiMultiStateLabelState1.Text = "(none)"
        HmiMultiStateLabelState2.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState2.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState2.TagValue = "3"
        HmiMultiStateLabelState2.Text = "Startup"
        HmiMultiStateLabelState3.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState3.ForeColor = System.Drawing.Color.Green
        HmiMultiStateLabelState3.TagValue = "4"
        HmiMultiStateLabelState3.Text = "Shutdown"
        HmiMultiStateLabelState4.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState4.ForeColor = System.Drawing.Color.MediumBlue
        HmiMultiStateLabelState4.TagValue = "8"
        HmiMultiStateLabelState4.Text = "Normal"
        HmiMultiStateLabelState5.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState5.ForeColor = System.Drawing.Color.MediumBlue
        HmiMultiStateLabelState5.TagValue = "13"
        HmiMultiStateLabelState5.Text = "Offline"
        Me.HmiMultiStateLabel2.States.Add(HmiMultiStateLabelState1)
        Me.HmiMultiStateLabel2.States.Add(HmiMultiStateLabelState2)
        Me.HmiMultiStateLabel2.States.Add(HmiMultiStateLabelState3)
        Me.HmiMultiStateLabel2.States.Add(HmiMultiStateLabelState4)
        Me.HmiMultiStateLabel2.States.Add(HmiMultiStateLabelState5)
        Me.HmiMultiStateLabel2.TabIndex = 85
        Me.HmiMultiStateLabel2.TagNameToRead = "T.Unit.Data.ProcessCode"
        Me.HmiMultiStateLabel2.Text = "<process code>"
        Me.HmiMultiStateLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(4, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(108, 20)
        Me.Label15.TabIndex = 86
        Me.Label15.Text = "Process status"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.HmiLatchButton2)
        Me.GroupBox2.Controls.Add(Me.HmiLatchButton1)
        Me.GroupBox2.Controls.Add(Me.HmiMomentaryButton4)
        Me.GroupBox2.Controls.Add(Me.HmiMomentaryButton5)
        Me.GroupBox2.Controls.Add(Me.HmiMomentaryButton6)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 479)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(400, 156)
        Me.GroupBox2.TabIndex = 172
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Stack"
        '
        'HmiLatchButton2
        '
        Me.HmiLatchButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.HmiLatchButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLatchButton2.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLatchButton2.IOS = Nothing
        Me.HmiLatchButton2.IsCheckedOnReadTrue = True
        Me.HmiLatchButton2.Location = New System.Drawing.Point(24, 110)
        Me.HmiLatchButton2.Name = "HmiLatchButton2"
        Me.HmiLatchButton2.Size = New System.Drawing.Size(132, 24)
        Me.HmiLatchButton2.TabIndex = 192
        Me.HmiLatchButton2.TagNameToRead = "T.Stack.Status.LocalProbe"
        Me.HmiLatchButton2.TagNameToWrite = "T.Stack.Control.LocalProbe"
        Me.HmiLatchButton2.Text = "** Local/Probe **"
        Me.HmiLatchButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HmiLatchButton2.TextForFalseValue = "Probe"
        Me.HmiLatchButton2.TextForTrueValue = "**Local **"
        Me.HmiLatchButton2.ValueToWriteOnUncheck = "1"
        '
        'HmiLatchButton1
        '
        Me.HmiLatchButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.HmiLatchButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLatchButton1.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLatchButton1.IOS = Nothing
        Me.HmiLatchButton1.IsCheckedOnReadTrue = True
        Me.HmiLatchButton1.Location = New System.Drawing.Point(24, 24)
        Me.HmiLatchButton1.Name = "HmiLatchButton1"
        Me.HmiLatchButton1.Size = New System.Drawing.Size(132, 24)
        Me.HmiLatchButton1.TabIndex = 191
        Me.HmiLatchButton1.TagNameToRead = "T.Stack.Status.OutOfService"
        Me.HmiLatchButton1.TagNameToWrite = "T.Stack.Control.OutOfService"
        Me.HmiLatchButton1.Text = "** Out of Service **"
        Me.HmiLatchButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HmiLatchButton1.TextForFalseValue = "In Service"
        Me.HmiLatchButton1.TextForTrueValue = "** Out of Service **"
        Me.HmiLatchButton1.ValueToWriteOnUncheck = "1"
        '
        'HmiMomentaryButton4
        '
        Me.HmiMomentaryButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMomentaryButton4.IOS = Nothing
        Me.HmiMomentaryButton4.Location = New System.Drawing.Point(24, 52)
        Me.HmiMomentaryButton4.Name = "HmiMomentaryButton4"
        Me.HmiMomentaryButton4.Size = New System.Drawing.Size(132, 24)
        Me.HmiMomentaryButton4.TabIndex = 187
        Me.HmiMomentaryButton4.TagNameToRead = ""
        Me.HmiMomentaryButton4.TagNameToWrite = "T.Stack.Control.StartBackflush"
        Me.HmiMomentaryButton4.Text = "Start Backflush"
        Me.HmiMomentaryButton4.TextForFalseValue = ""
        Me.HmiMomentaryButton4.TextForTrueValue = ""
        Me.HmiMomentaryButton4.ValueToWrite = "1"
        '
        'HmiMomentaryButton5
        '
        Me.HmiMomentaryButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMomentaryButton5.IOS = Nothing
        Me.HmiMomentaryButton5.Location = New System.Drawing.Point(180, 80)
        Me.HmiMomentaryButton5.Name = "HmiMomentaryButton5"
        Me.HmiMomentaryButton5.Size = New System.Drawing.Size(84, 24)
        Me.HmiMomentaryButton5.TabIndex = 186
        Me.HmiMomentaryButton5.TagNameToRead = ""
        Me.HmiMomentaryButton5.TagNameToWrite = "T.Stack.Control.AbortCal"
        Me.HmiMomentaryButton5.Text = "Abort Cal"
        Me.HmiMomentaryButton5.TextForFalseValue = ""
        Me.HmiMomentaryButton5.TextForTrueValue = ""
        Me.HmiMomentaryButton5.ValueToWrite = "1"
        Me.HmiMomentaryButton5.Visible = False
        '
        'HmiMomentaryButton6
        '
        Me.HmiMomentaryButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMomentaryButton6.IOS = Nothing
        Me.HmiMomentaryButton6.Location = New System.Drawing.Point(24, 80)
        Me.HmiMomentaryButton6.Name = "HmiMomentaryButton6"
        Me.HmiMomentaryButton6.Size = New System.Drawing.Size(132, 24)
        Me.HmiMomentaryButton6.TabIndex = 185
        Me.HmiMomentaryButton6.TagNameToRead = ""
        Me.HmiMomentaryButton6.TagNameToWrite = "T.Stack.Control.StartCal"
        Me.HmiMomentaryButton6.Text = "Start Cal"
        Me.HmiMomentaryButton6.TextForFalseValue = ""
        Me.HmiMomentaryButton6.TextForTrueValue = ""
        Me.HmiMomentaryButton6.ValueToWrite = "1"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label24.Location = New System.Drawing.Point(4, 58)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(108, 23)
        Me.Label24.TabIndex = 293
        Me.Label24.Text = "Stack Status:"
        '
        'HmiTimeLabel1
        '
        Me.HmiTimeLabel1.DisplayFormat = "yyyy/MM/dd HH:mm:ss"
        Me.HmiTimeLabel1.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiTimeLabel1.IOS = Nothing
        Me.HmiTimeLabel1.Location = New System.Drawing.Point(416, 4)
        Me.HmiTimeLabel1.Name = "HmiTimeLabel1"
        Me.HmiTimeLabel1.Size = New System.Drawing.Size(148, 20)
        Me.HmiTimeLabel1.TabIndex = 174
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
        HmiMultiStateLabelState6.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState6.ForeColor = System.Drawing.SystemColors.ControlText
        HmiMultiStateLabelState6.TagValue = "0"
        HmiMultiStateLabelState6.Text = ""
        HmiMultiStateLabelState7.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState7.Flash = True
        HmiMultiStateLabelState7.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState7.TagValue = "1"
        HmiMultiStateLabelState7.Text = "Alarm"
        Me.HmiMultiStateLabel1.States.Add(HmiMultiStateLabelState6)
        Me.HmiMultiStateLabel1.States.Add(HmiMultiStateLabelState7)
        Me.HmiMultiStateLabel1.TabIndex = 173
        Me.HmiMultiStateLabel1.TagNameToRead = "T.CEMS.Status.AnyAlarmOn"
        Me.HmiMultiStateLabel1.Text = "Alarm"
        '
        'HmiMultiStateLabel4
        '
        Me.HmiMultiStateLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel4.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel4.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel4.IOS = Nothing
        Me.HmiMultiStateLabel4.Location = New System.Drawing.Point(308, 112)
        Me.HmiMultiStateLabel4.Name = "HmiMultiStateLabel4"
        Me.HmiMultiStateLabel4.Size = New System.Drawing.Size(180, 16)
        HmiMultiStateLabelState8.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState8.ForeColor = System.Drawing.Color.MediumBlue
        HmiMultiStateLabelState8.TagValue = "0"
        HmiMultiStateLabelState8.Text = "Good"
        HmiMultiStateLabelState9.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState9.Flash = True
        HmiMultiStateLabelState9.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState9.TagValue = "11"
        HmiMultiStateLabelState9.Text = "Out of control"
        HmiMultiStateLabelState10.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState10.Flash = True
        HmiMultiStateLabelState10.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState10.TagValue = "12"
        HmiMultiStateLabelState10.Text = "Out of control"
        HmiMultiStateLabelState11.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState11.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelState11.TagValue = "13"
        HmiMultiStateLabelState11.Text = "Process Down"
        HmiMultiStateLabelState12.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState12.Flash = True
        HmiMultiStateLabelState12.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState12.TagValue = "14"
        HmiMultiStateLabelState12.Text = "Cal Check In Progress"
        HmiMultiStateLabelState13.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState13.Flash = True
        HmiMultiStateLabelState13.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState13.TagValue = "15"
        HmiMultiStateLabelState13.Text = "Maintenance"
        HmiMultiStateLabelState14.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState14.Flash = True
        HmiMultiStateLabelState14.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState14.TagValue = "16"
        HmiMultiStateLabelState14.Text = "Analyzer Malfunction"
        HmiMultiStateLabelState15.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState15.Flash = True
        HmiMultiStateLabelState15.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState15.TagValue = "17"
        HmiMultiStateLabelState15.Text = "Analyzer Malfunction"
        HmiMultiStateLabelState16.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState16.Flash = True
        HmiMultiStateLabelState16.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState16.TagValue = "18"
        HmiMultiStateLabelState16.Text = "Error: MC18"
        HmiMultiStateLabelState17.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState17.Flash = True
        HmiMultiStateLabelState17.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState17.TagValue = "19"
        HmiMultiStateLabelState17.Text = "Sample Handling Fault"
        HmiMultiStateLabelState18.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState18.Flash = True
        HmiMultiStateLabelState18.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState18.TagValue = "20"
        HmiMultiStateLabelState18.Text = "Maintenance"
        HmiMultiStateLabelState19.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState19.Flash = True
        HmiMultiStateLabelState19.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState19.TagValue = "21"
        HmiMultiStateLabelState19.Text = "Error: MC21"
        HmiMultiStateLabelState20.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState20.Flash = True
        HmiMultiStateLabelState20.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelState20.TagValue = "23"
        HmiMultiStateLabelState20.Text = "Process Down - Share"
        HmiMultiStateLabelState21.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState21.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState21.TagValue = "24"
        HmiMultiStateLabelState21.Text = "Share - other train in cal"
        HmiMultiStateLabelState22.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState22.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState22.TagValue = "25"
        HmiMultiStateLabelState22.Text = "Backflush"
        HmiMultiStateLabelState23.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState23.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelState23.TagValue = "29"
        HmiMultiStateLabelState23.Text = "Process Down - cal in progress"
        HmiMultiStateLabelState24.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState24.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState24.TagValue = "30"
        HmiMultiStateLabelState24.Text = "Share"
        HmiMultiStateLabelState25.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState25.Flash = True
        HmiMultiStateLabelState25.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState25.TagValue = "31"
        HmiMultiStateLabelState25.Text = "Out Of Range"
        HmiMultiStateLabelState26.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState26.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelState26.TagValue = "32"
        HmiMultiStateLabelState26.Text = "Process Down - out of range"
        HmiMultiStateLabelState27.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState27.Flash = True
        HmiMultiStateLabelState27.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState27.TagValue = "33"
        HmiMultiStateLabelState27.Text = "Data Not QA"
        HmiMultiStateLabelState28.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState28.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState28.TagValue = "35"
        HmiMultiStateLabelState28.Text = "Replaced with 200%"
        HmiMultiStateLabelState29.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState29.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState29.TagValue = "36"
        HmiMultiStateLabelState29.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState8)
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState9)
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState10)
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState11)
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState12)
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState13)
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState14)
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState15)
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState16)
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState17)
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState18)
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState19)
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState20)
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState21)
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState22)
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState23)
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState24)
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState25)
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState26)
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState27)
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState28)
        Me.HmiMultiStateLabel4.States.Add(HmiMultiStateLabelState29)
        Me.HmiMultiStateLabel4.TabIndex = 197
        Me.HmiMultiStateLabel4.TagNameToRead = "T.Stack.CO.MC"
        Me.HmiMultiStateLabel4.Text = "<monitor code>"
        '
        'HmiMultiStateLabel5
        '
        Me.HmiMultiStateLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel5.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel5.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel5.IOS = Nothing
        Me.HmiMultiStateLabel5.Location = New System.Drawing.Point(308, 92)
        Me.HmiMultiStateLabel5.Name = "HmiMultiStateLabel5"
        Me.HmiMultiStateLabel5.Size = New System.Drawing.Size(180, 16)
        HmiMultiStateLabelState30.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState30.ForeColor = System.Drawing.Color.MediumBlue
        HmiMultiStateLabelState30.TagValue = "0"
        HmiMultiStateLabelState30.Text = "Good"
        HmiMultiStateLabelState31.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState31.Flash = True
        HmiMultiStateLabelState31.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState31.TagValue = "11"
        HmiMultiStateLabelState31.Text = "Out of control"
        HmiMultiStateLabelState32.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState32.Flash = True
        HmiMultiStateLabelState32.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState32.TagValue = "12"
        HmiMultiStateLabelState32.Text = "Out of control"
        HmiMultiStateLabelState33.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState33.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelState33.TagValue = "13"
        HmiMultiStateLabelState33.Text = "Process Down"
        HmiMultiStateLabelState34.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState34.Flash = True
        HmiMultiStateLabelState34.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState34.TagValue = "14"
        HmiMultiStateLabelState34.Text = "Cal Check In Progress"
        HmiMultiStateLabelState35.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState35.Flash = True
        HmiMultiStateLabelState35.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState35.TagValue = "15"
        HmiMultiStateLabelState35.Text = "Maintenance"
        HmiMultiStateLabelState36.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState36.Flash = True
        HmiMultiStateLabelState36.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState36.TagValue = "16"
        HmiMultiStateLabelState36.Text = "Analyzer Malfunction"
        HmiMultiStateLabelState37.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState37.Flash = True
        HmiMultiStateLabelState37.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState37.TagValue = "17"
        HmiMultiStateLabelState37.Text = "Analyzer Malfunction"
        HmiMultiStateLabelState38.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState38.Flash = True
        HmiMultiStateLabelState38.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState38.TagValue = "18"
        HmiMultiStateLabelState38.Text = "Error: MC18"
        HmiMultiStateLabelState39.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState39.Flash = True
        HmiMultiStateLabelState39.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState39.TagValue = "19"
        HmiMultiStateLabelState39.Text = "Sample Handling Fault"
        HmiMultiStateLabelState40.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState40.Flash = True
        HmiMultiStateLabelState40.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState40.TagValue = "20"
        HmiMultiStateLabelState40.Text = "Maintenance"
        HmiMultiStateLabelState41.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState41.Flash = True
        HmiMultiStateLabelState41.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState41.TagValue = "21"
        HmiMultiStateLabelState41.Text = "Error: MC21"
        HmiMultiStateLabelState42.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState42.Flash = True
        HmiMultiStateLabelState42.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelState42.TagValue = "23"
        HmiMultiStateLabelState42.Text = "Process Down - Share"
        HmiMultiStateLabelState43.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState43.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState43.TagValue = "24"
        HmiMultiStateLabelState43.Text = "Share - other train in cal"
        HmiMultiStateLabelState44.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState44.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState44.TagValue = "25"
        HmiMultiStateLabelState44.Text = "Backflush"
        HmiMultiStateLabelState45.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState45.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelState45.TagValue = "29"
        HmiMultiStateLabelState45.Text = "Process Down - cal in progress"
        HmiMultiStateLabelState46.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState46.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState46.TagValue = "30"
        HmiMultiStateLabelState46.Text = "Share"
        HmiMultiStateLabelState47.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState47.Flash = True
        HmiMultiStateLabelState47.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState47.TagValue = "31"
        HmiMultiStateLabelState47.Text = "Out Of Range"
        HmiMultiStateLabelState48.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState48.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelState48.TagValue = "32"
        HmiMultiStateLabelState48.Text = "Process Down - out of range"
        HmiMultiStateLabelState49.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState49.Flash = True
        HmiMultiStateLabelState49.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState49.TagValue = "33"
        HmiMultiStateLabelState49.Text = "Data Not QA"
        HmiMultiStateLabelState50.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState50.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState50.TagValue = "35"
        HmiMultiStateLabelState50.Text = "Replaced with 200%"
        HmiMultiStateLabelState51.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState51.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState51.TagValue = "36"
        HmiMultiStateLabelState51.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState30)
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState31)
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState32)
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState33)
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState34)
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState35)
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState36)
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState37)
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState38)
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState39)
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState40)
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState41)
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState42)
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState43)
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState44)
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState45)
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState46)
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState47)
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState48)
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState49)
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState50)
        Me.HmiMultiStateLabel5.States.Add(HmiMultiStateLabelState51)
        Me.HmiMultiStateLabel5.TabIndex = 198
        Me.HmiMultiStateLabel5.TagNameToRead = "T.Stack.NOx.MC"
        Me.HmiMultiStateLabel5.Text = "<monitor code>"
        '
        'HmiMultiStateLabel8
        '
        Me.HmiMultiStateLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel8.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel8.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel8.IOS = Nothing
        Me.HmiMultiStateLabel8.Location = New System.Drawing.Point(308, 132)
        Me.HmiMultiStateLabel8.Name = "HmiMultiStateLabel8"
        Me.HmiMultiStateLabel8.Size = New System.Drawing.Size(180, 16)
        HmiMultiStateLabelState52.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState52.ForeColor = System.Drawing.Color.MediumBlue
        HmiMultiStateLabelState52.TagValue = "0"
        HmiMultiStateLabelState52.Text = "Good"
        HmiMultiStateLabelState53.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState53.Flash = True
        HmiMultiStateLabelState53.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState53.TagValue = "11"
        HmiMultiStateLabelState53.Text = "Out of control"
        HmiMultiStateLabelState54.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState54.Flash = True
        HmiMultiStateLabelState54.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState54.TagValue = "12"
        HmiMultiStateLabelState54.Text = "Out of control"
        HmiMultiStateLabelState55.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState55.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelState55.TagValue = "13"
        HmiMultiStateLabelState55.Text = "Process Down"
        HmiMultiStateLabelState56.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState56.Flash = True
        HmiMultiStateLabelState56.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState56.TagValue = "14"
        HmiMultiStateLabelState56.Text = "Cal Check In Progress"
        HmiMultiStateLabelState57.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState57.Flash = True
        HmiMultiStateLabelState57.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState57.TagValue = "15"
        HmiMultiStateLabelState57.Text = "Maintenance"
        HmiMultiStateLabelState58.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState58.Flash = True
        HmiMultiStateLabelState58.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState58.TagValue = "16"
        HmiMultiStateLabelState58.Text = "Analyzer Malfunction"
        HmiMultiStateLabelState59.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState59.Flash = True
        HmiMultiStateLabelState59.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState59.TagValue = "17"
        HmiMultiStateLabelState59.Text = "Analyzer Malfunction"
        HmiMultiStateLabelState60.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState60.Flash = True
        HmiMultiStateLabelState60.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState60.TagValue = "18"
        HmiMultiStateLabelState60.Text = "Error: MC18"
        HmiMultiStateLabelState61.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState61.Flash = True
        HmiMultiStateLabelState61.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState61.TagValue = "19"
        HmiMultiStateLabelState61.Text = "Sample Handling Fault"
        HmiMultiStateLabelState62.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState62.Flash = True
        HmiMultiStateLabelState62.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState62.TagValue = "20"
        HmiMultiStateLabelState62.Text = "Maintenance"
        HmiMultiStateLabelState63.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState63.Flash = True
        HmiMultiStateLabelState63.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState63.TagValue = "21"
        HmiMultiStateLabelState63.Text = "Error: MC21"
        HmiMultiStateLabelState64.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState64.Flash = True
        HmiMultiStateLabelState64.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelState64.TagValue = "23"
        HmiMultiStateLabelState64.Text = "Process Down - Share"
        HmiMultiStateLabelState65.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState65.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState65.TagValue = "24"
        HmiMultiStateLabelState65.Text = "Share - other train in cal"
        HmiMultiStateLabelState66.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState66.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState66.TagValue = "25"
        HmiMultiStateLabelState66.Text = "Backflush"
        HmiMultiStateLabelState67.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState67.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelState67.TagValue = "29"
        HmiMultiStateLabelState67.Text = "Process Down - cal in progress"
        HmiMultiStateLabelState68.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState68.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState68.TagValue = "30"
        HmiMultiStateLabelState68.Text = "Share"
        HmiMultiStateLabelState69.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState69.Flash = True
        HmiMultiStateLabelState69.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState69.TagValue = "31"
        HmiMultiStateLabelState69.Text = "Out Of Range"
        HmiMultiStateLabelState70.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState70.ForeColor = System.Drawing.SystemColors.GrayText
        HmiMultiStateLabelState70.TagValue = "32"
        HmiMultiStateLabelState70.Text = "Process Down - out of range"
        HmiMultiStateLabelState71.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState71.Flash = True
        HmiMultiStateLabelState71.ForeColor = System.Drawing.Color.Red
        HmiMultiStateLabelState71.TagValue = "33"
        HmiMultiStateLabelState71.Text = "Data Not QA"
        HmiMultiStateLabelState72.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState72.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState72.TagValue = "35"
        HmiMultiStateLabelState72.Text = "Replaced with 200%"
        HmiMultiStateLabelState73.BackColor = System.Drawing.SystemColors.Control
        HmiMultiStateLabelState73.ForeColor = System.Drawing.Color.Orange
        HmiMultiStateLabelState73.TagValue = "36"
        HmiMultiStateLabelState73.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState52)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState53)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState54)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState55)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState56)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState57)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState58)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState59)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState60)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState61)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState62)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState63)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState64)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState65)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState66)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState67)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState68)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState69)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState70)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState71)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState72)
        Me.HmiMultiStateLabel8.States.Add(HmiMultiStateLabelState73)
        Me.HmiMultiStateLabel8.TabIndex = 201
        Me.HmiMultiStateLabel8.TagNameToRead = "T.Stack.O2.MC"
        Me.HmiMultiStateLabel8.Text = "<monitor code>"
        '
        'HmiMultiStateLabel9
        '
        Me.HmiMultiStateLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel9.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel9.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel9.IOS = Nothing
        Me.HmiMultiStateLabel9.Location = New System.Drawing.Point(308, 260)
        Me.HmiMultiStateLabel9.Name = "HmiMultiStateLabel9"
        Me.HmiMultiStateLabel9.Size = New System.Drawing.Size(180, 16)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
