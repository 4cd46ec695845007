Partial Class Screen_Overview
    Inherits System.Windows.Forms.UserControl
    Implements Privelin.Realview.HMIControls.IHMIControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim HmiLabelStateDefinition173 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition174 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition175 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition176 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition177 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition178 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition179 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition180 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition181 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition182 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition183 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition184 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition185 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition75 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition76 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition77 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition78 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition79 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition80 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition81 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition82 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition83 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition84 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition85 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition86 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition87 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition88 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition89 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition91 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition92 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition93 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition94 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition95 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition96 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition97 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition98 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition99 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition100 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition101 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition102 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition103 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition104 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition105 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition106 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition107 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition108 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition109 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition110 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition111 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition112 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition113 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition114 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition115 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition116 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition117 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition118 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition119 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition120 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition121 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition122 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition123 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition124 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition125 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition126 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition127 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition128 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition129 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition130 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition131 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition132 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition133 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HmiLabelStateDefinition134 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Me.ScreenTitle = New System.Windows.Forms.Label
        Me.HmiLabel3 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.HmiLabel6 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label12 = New System.Windows.Forms.Label
        Me.HmiFlashControl1 = New Privelin.Realview.HMIControls.HMIFlashControl(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.HmiMultiStateLabel17 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiLatchButton1 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.HmiMomentaryButton4 = New Privelin.Realview.HMIControls.HMIMomentaryButton
        Me.HmiMomentaryButton5 = New Privelin.Realview.HMIControls.HMIMomentaryButton
        Me.HmiMomentaryButton6 = New Privelin.Realview.HMIControls.HMIMomentaryButton
        Me.HmiMultiStateLabel30 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiTimeLabel1 = New Privelin.Realview.HMIControls.HMITimeLabel
        Me.HmiMultiStateLabel1 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel5 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label18 = New System.Windows.Forms.Label
        Me.HmiLatchButton5 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.Label27 = New System.Windows.Forms.Label
        Me.HmiLabel13 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.HmiLabel5 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label10 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel4 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel16 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label29 = New System.Windows.Forms.Label
        Me.HmiLabel14 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.HmiLabel8 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.HmiLabel9 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.HmiLabel1 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel10 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel11 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel3 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel9 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel15 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiLabel2 = New Privelin.Realview.HMIControls.HMILabel
        Me.HmiMultiStateLabel6 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label4 = New System.Windows.Forms.Label
        Me.HmiLabel4 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label6 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel7 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label7 = New System.Windows.Forms.Label
        Me.HmiLabel7 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label13 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel8 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label14 = New System.Windows.Forms.Label
        Me.HmiLabel10 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label21 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel12 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label22 = New System.Windows.Forms.Label
        Me.HmiLabel11 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label23 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.HmiLatchButton2 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.HmiMomentaryButton1 = New Privelin.Realview.HMIControls.HMIMomentaryButton
        Me.HmiMomentaryButton2 = New Privelin.Realview.HMIControls.HMIMomentaryButton
        Me.HmiMomentaryButton3 = New Privelin.Realview.HMIControls.HMIMomentaryButton
        Me.HmiMultiStateLabel14 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiMultiStateLabel18 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label24 = New System.Windows.Forms.Label
        Me.HmiLabel12 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label25 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel19 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label26 = New System.Windows.Forms.Label
        Me.HmiLabel15 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label31 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel21 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label34 = New System.Windows.Forms.Label
        Me.HmiLabel17 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label35 = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel22 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.Label36 = New System.Windows.Forms.Label
        Me.HmiLabel18 = New Privelin.Realview.HMIControls.HMILabel
        Me.Label37 = New System.Windows.Forms.Label
        Me.HmiLabel16 = New Privelin.Realview.HMIControls.HMILabel
        Me.HmiLatchButton3 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.HmiEditBox2 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ScreenTitle
        '
        Me.ScreenTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScreenTitle.Location = New System.Drawing.Point(0, 0)
        Me.ScreenTitle.Name = "ScreenTitle"
        Me.ScreenTitle.Size = New System.Drawing.Size(272, 28)
        Me.ScreenTitle.TabIndex = 55
        Me.ScreenTitle.Text = "Overview"
        '
        'HmiLabel3
        '
        Me.HmiLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel3.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel3.IOS = Nothing
        Me.HmiLabel3.Location = New System.Drawing.Point(204, 32)
        Me.HmiLabel3.Name = "HmiLabel3"
        Me.HmiLabel3.Size = New System.Drawing.Size(64, 20)
        Me.HmiLabel3.TabIndex = 69
        Me.HmiLabel3.TagNameToRead = "T.Stack.NOx.ValueO2Corr"
        Me.HmiLabel3.Text = "9999.99"
        Me.HmiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(180, 20)
        Me.Label3.TabIndex = 68
        Me.Label3.Text = "Stack NOx (O2 Corrected)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(272, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 20)
        Me.Label5.TabIndex = 71
        Me.Label5.Text = "ppm"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(272, 196)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 20)
        Me.Label11.TabIndex = 81
        Me.Label11.Text = "°F"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel6
        '
        Me.HmiLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel6.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel6.IOS = Nothing
        Me.HmiLabel6.Location = New System.Drawing.Point(196, 196)
        Me.HmiLabel6.Name = "HmiLabel6"
        Me.HmiLabel6.Size = New System.Drawing.Size(72, 20)
        Me.HmiLabel6.TabIndex = 80
        Me.HmiLabel6.TagNameToRead = "T.Unit.Data.StackHSLTemp.Value"
        Me.HmiLabel6.Text = "9999.99"
        Me.HmiLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(4, 196)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(180, 20)
        Me.Label12.TabIndex = 79
        Me.Label12.Text = "Stack HSL Temperature"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.HmiMultiStateLabel17)
        Me.GroupBox2.Controls.Add(Me.HmiLatchButton1)
        Me.GroupBox2.Controls.Add(Me.HmiMomentaryButton4)
        Me.GroupBox2.Controls.Add(Me.HmiMomentaryButton5)
        Me.GroupBox2.Controls.Add(Me.HmiMomentaryButton6)
        Me.GroupBox2.Controls.Add(Me.HmiMultiStateLabel30)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 428)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(270, 168)
        Me.GroupBox2.TabIndex = 172
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Stack"
        '
        'HmiMultiStateLabel17
        '
        Me.HmiMultiStateLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel17.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel17.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel17.IOS = Nothing
        Me.HmiMultiStateLabel17.Location = New System.Drawing.Point(16, 148)
        Me.HmiMultiStateLabel17.Name = "HmiMultiStateLabel17"
        Me.HmiMultiStateLabel17.Size = New System.Drawing.Size(230, 16)
        HmiLabelStateDefinition173.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition173.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition173.TagValue = "0"
        HmiLabelStateDefinition173.Text = "No CGA/Linearity Check In Progress"
        HmiLabelStateDefinition174.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition174.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition174.TagValue = "1"
        HmiLabelStateDefinition174.Text = "CGA/Linearity Check In Progress"
        Me.HmiMultiStateLabel17.States.Add(HmiLabelStateDefinition173)
        Me.HmiMultiStateLabel17.States.Add(HmiLabelStateDefinition174)
        Me.HmiMultiStateLabel17.TabIndex = 192
        Me.HmiMultiStateLabel17.TagNameToRead = "T.Stack.Status.CGALinearityInProgress"
        Me.HmiMultiStateLabel17.Text = "Stack CGA Check [In Progress]"
        '
        'HmiLatchButton1
        '
        Me.HmiLatchButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.HmiLatchButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLatchButton1.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLatchButton1.IOS = Nothing
        Me.HmiLatchButton1.IsCheckedOnReadTrue = True
        Me.HmiLatchButton1.Location = New System.Drawing.Point(16, 28)
        Me.HmiLatchButton1.Name = "HmiLatchButton1"
        Me.HmiLatchButton1.ResetMillisecondDelay = 0
        Me.HmiLatchButton1.ResetValueToWrite = ""
        Me.HmiLatchButton1.Size = New System.Drawing.Size(160, 24)
        Me.HmiLatchButton1.TabIndex = 0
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
        Me.HmiMomentaryButton4.Location = New System.Drawing.Point(16, 60)
        Me.HmiMomentaryButton4.Name = "HmiMomentaryButton4"
        Me.HmiMomentaryButton4.ResetMillisecondDelay = 0
        Me.HmiMomentaryButton4.ResetValueToWrite = ""
        Me.HmiMomentaryButton4.Size = New System.Drawing.Size(160, 24)
        Me.HmiMomentaryButton4.TabIndex = 2
        Me.HmiMomentaryButton4.TagNameToRead = "T.Stack.Status.BackflushInProgress"
        Me.HmiMomentaryButton4.TagNameToWrite = "T.Stack.Control.StartBackflush"
        Me.HmiMomentaryButton4.Text = "Start Backflush"
        Me.HmiMomentaryButton4.TextForFalseValue = "Start Backflush"
        Me.HmiMomentaryButton4.TextForTrueValue = "Start Backflush"
        Me.HmiMomentaryButton4.ValueToWrite = "1"
        '
        'HmiMomentaryButton5
        '
        Me.HmiMomentaryButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMomentaryButton5.IOS = Nothing
        Me.HmiMomentaryButton5.Location = New System.Drawing.Point(184, 92)
        Me.HmiMomentaryButton5.Name = "HmiMomentaryButton5"
        Me.HmiMomentaryButton5.ResetMillisecondDelay = 0
        Me.HmiMomentaryButton5.ResetValueToWrite = ""
        Me.HmiMomentaryButton5.Size = New System.Drawing.Size(70, 24)
        Me.HmiMomentaryButton5.TabIndex = 4
        Me.HmiMomentaryButton5.TagNameToRead = ""
        Me.HmiMomentaryButton5.TagNameToWrite = "T.Stack.Control.AbortCal"
        Me.HmiMomentaryButton5.Text = "Abort Cal"
        Me.HmiMomentaryButton5.TextForFalseValue = ""
        Me.HmiMomentaryButton5.TextForTrueValue = ""
        Me.HmiMomentaryButton5.ValueToWrite = "1"
        '
        'HmiMomentaryButton6
        '
        Me.HmiMomentaryButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMomentaryButton6.IOS = Nothing
        Me.HmiMomentaryButton6.Location = New System.Drawing.Point(16, 92)
        Me.HmiMomentaryButton6.Name = "HmiMomentaryButton6"
        Me.HmiMomentaryButton6.ResetMillisecondDelay = 0
        Me.HmiMomentaryButton6.ResetValueToWrite = ""
        Me.HmiMomentaryButton6.Size = New System.Drawing.Size(160, 24)
        Me.HmiMomentaryButton6.TabIndex = 3
        Me.HmiMomentaryButton6.TagNameToRead = "T.Stack.Status.CalCheckInProgress"
        Me.HmiMomentaryButton6.TagNameToWrite = "T.Stack.Control.StartCal"
        Me.HmiMomentaryButton6.Text = "Start Calibration"
        Me.HmiMomentaryButton6.TextForFalseValue = "Start Calibration"
        Me.HmiMomentaryButton6.TextForTrueValue = "Start Calibration"
        Me.HmiMomentaryButton6.ValueToWrite = "1"
        '
        'HmiMultiStateLabel30
        '
        Me.HmiMultiStateLabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel30.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel30.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel30.IOS = Nothing
        Me.HmiMultiStateLabel30.Location = New System.Drawing.Point(16, 128)
        Me.HmiMultiStateLabel30.Name = "HmiMultiStateLabel30"
        Me.HmiMultiStateLabel30.Size = New System.Drawing.Size(230, 16)
        HmiLabelStateDefinition175.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition175.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition175.TagValue = "0"
        HmiLabelStateDefinition175.Text = "No Calibration Check In Progress"
        HmiLabelStateDefinition176.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition176.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition176.TagValue = "1"
        HmiLabelStateDefinition176.Text = "Calibration Check In Progress"
        Me.HmiMultiStateLabel30.States.Add(HmiLabelStateDefinition175)
        Me.HmiMultiStateLabel30.States.Add(HmiLabelStateDefinition176)
        Me.HmiMultiStateLabel30.TabIndex = 182
        Me.HmiMultiStateLabel30.TagNameToRead = "T.Stack.Status.CalCheckInProgress"
        Me.HmiMultiStateLabel30.Text = "Stack Calibration Check [In Progress]"
        '
        'HmiTimeLabel1
        '
        Me.HmiTimeLabel1.DisplayFormat = "yyyy/MM/dd HH:mm:ss"
        Me.HmiTimeLabel1.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiTimeLabel1.IOS = Nothing
        Me.HmiTimeLabel1.Location = New System.Drawing.Point(356, 8)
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
        Me.HmiMultiStateLabel1.Location = New System.Drawing.Point(304, 8)
        Me.HmiMultiStateLabel1.Name = "HmiMultiStateLabel1"
        Me.HmiMultiStateLabel1.Size = New System.Drawing.Size(48, 20)
        HmiLabelStateDefinition177.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition177.ForeColor = System.Drawing.SystemColors.ControlText
        HmiLabelStateDefinition177.TagValue = "0"
        HmiLabelStateDefinition177.Text = ""
        HmiLabelStateDefinition178.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition178.Flash = True
        HmiLabelStateDefinition178.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition178.TagValue = "1"
        HmiLabelStateDefinition178.Text = "Alarm"
        Me.HmiMultiStateLabel1.States.Add(HmiLabelStateDefinition177)
        Me.HmiMultiStateLabel1.States.Add(HmiLabelStateDefinition178)
        Me.HmiMultiStateLabel1.TabIndex = 173
        Me.HmiMultiStateLabel1.TagNameToRead = "T.CEMS.Status.AnyAlarmOn"
        Me.HmiMultiStateLabel1.Text = "Alarm"
        '
        'HmiMultiStateLabel5
        '
        Me.HmiMultiStateLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel5.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel5.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel5.IOS = Nothing
        Me.HmiMultiStateLabel5.Location = New System.Drawing.Point(348, 36)
        Me.HmiMultiStateLabel5.Name = "HmiMultiStateLabel5"
        Me.HmiMultiStateLabel5.Size = New System.Drawing.Size(180, 16)
        HmiLabelStateDefinition179.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition179.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition179.TagValue = "0"
        HmiLabelStateDefinition179.Text = "Good"
        HmiLabelStateDefinition180.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition180.Flash = True
        HmiLabelStateDefinition180.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition180.TagValue = "11"
        HmiLabelStateDefinition180.Text = "Out of control"
        HmiLabelStateDefinition181.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition181.Flash = True
        HmiLabelStateDefinition181.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition181.TagValue = "12"
        HmiLabelStateDefinition181.Text = "Out of control"
        HmiLabelStateDefinition182.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition182.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition182.TagValue = "13"
        HmiLabelStateDefinition182.Text = "Process Down"
        HmiLabelStateDefinition183.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition183.Flash = True
        HmiLabelStateDefinition183.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition183.TagValue = "14"
        HmiLabelStateDefinition183.Text = "Cal Check In Progress"
        HmiLabelStateDefinition184.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition184.Flash = True
        HmiLabelStateDefinition184.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition184.TagValue = "15"
        HmiLabelStateDefinition184.Text = "Maintenance"
        HmiLabelStateDefinition185.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition185.Flash = True
        HmiLabelStateDefinition185.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition185.TagValue = "16"
        HmiLabelStateDefinition185.Text = "Analyzer Malfunction"
        HmiLabelStateDefinition75.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition75.Flash = True
        HmiLabelStateDefinition75.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition75.TagValue = "17"
        HmiLabelStateDefinition75.Text = "Analyzer Malfunction"
        HmiLabelStateDefinition76.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition76.Flash = True
        HmiLabelStateDefinition76.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition76.TagValue = "18"
        HmiLabelStateDefinition76.Text = "Error: MC18"
        HmiLabelStateDefinition77.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition77.Flash = True
        HmiLabelStateDefinition77.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition77.TagValue = "19"
        HmiLabelStateDefinition77.Text = "Sample Handling Fault"
        HmiLabelStateDefinition78.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition78.Flash = True
        HmiLabelStateDefinition78.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition78.TagValue = "20"
        HmiLabelStateDefinition78.Text = "Maintenance"
        HmiLabelStateDefinition79.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition79.Flash = True
        HmiLabelStateDefinition79.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition79.TagValue = "21"
        HmiLabelStateDefinition79.Text = "Error: MC21"
        HmiLabelStateDefinition80.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition80.Flash = True
        HmiLabelStateDefinition80.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition80.TagValue = "23"
        HmiLabelStateDefinition80.Text = "Process Down - Share"
        HmiLabelStateDefinition81.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition81.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition81.TagValue = "24"
        HmiLabelStateDefinition81.Text = "Share - other train in cal"
        HmiLabelStateDefinition82.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition82.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition82.TagValue = "25"
        HmiLabelStateDefinition82.Text = "Backflush"
        HmiLabelStateDefinition83.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition83.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition83.TagValue = "29"
        HmiLabelStateDefinition83.Text = "Process Down - cal in progress"
        HmiLabelStateDefinition84.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition84.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition84.TagValue = "30"
        HmiLabelStateDefinition84.Text = "Share"
        HmiLabelStateDefinition85.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition85.Flash = True
        HmiLabelStateDefinition85.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition85.TagValue = "31"
        HmiLabelStateDefinition85.Text = "Out Of Range"
        HmiLabelStateDefinition86.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition86.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition86.TagValue = "32"
        HmiLabelStateDefinition86.Text = "Process Down - out of range"
        HmiLabelStateDefinition87.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition87.Flash = True
        HmiLabelStateDefinition87.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition87.TagValue = "33"
        HmiLabelStateDefinition87.Text = "Data Not QA"
        HmiLabelStateDefinition88.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition88.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition88.TagValue = "35"
        HmiLabelStateDefinition88.Text = "Replaced with 200%"
        HmiLabelStateDefinition89.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition89.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition89.TagValue = "36"
        HmiLabelStateDefinition89.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition179)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition180)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition181)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition182)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition183)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition184)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition185)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition75)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition76)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition77)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition78)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition79)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition80)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition81)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition82)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition83)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition84)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition85)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition86)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition87)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition88)
        Me.HmiMultiStateLabel5.States.Add(HmiLabelStateDefinition89)
        Me.HmiMultiStateLabel5.TabIndex = 198
        Me.HmiMultiStateLabel5.TagNameToRead = "T.Stack.NOx.MC"
        Me.HmiMultiStateLabel5.Text = "<monitor code>"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(352, 600)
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
        Me.HmiLatchButton5.Location = New System.Drawing.Point(484, 600)
        Me.HmiLatchButton5.Name = "HmiLatchButton5"
        Me.HmiLatchButton5.ResetMillisecondDelay = 0
        Me.HmiLatchButton5.ResetValueToWrite = ""
        Me.HmiLatchButton5.Size = New System.Drawing.Size(64, 24)
        Me.HmiLatchButton5.TabIndex = 11
        Me.HmiLatchButton5.TagNameToRead = "T.CEMS.Status.CEMInAudit"
        Me.HmiLatchButton5.TagNameToWrite = "T.CEMS.Control.AuditOn"
        Me.HmiLatchButton5.Text = "** ON **"
        Me.HmiLatchButton5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HmiLatchButton5.TextForFalseValue = "Off"
        Me.HmiLatchButton5.TextForTrueValue = "** ON **"
        Me.HmiLatchButton5.ValueToWriteOnUncheck = "1"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(272, 136)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(72, 20)
        Me.Label27.TabIndex = 224
        Me.Label27.Text = "MW"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel13
        '
        Me.HmiLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel13.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel13.IOS = Nothing
        Me.HmiLabel13.Location = New System.Drawing.Point(204, 136)
        Me.HmiLabel13.Name = "HmiLabel13"
        Me.HmiLabel13.Size = New System.Drawing.Size(64, 20)
        Me.HmiLabel13.TabIndex = 223
        Me.HmiLabel13.TagNameToRead = "T.Unit.Data.Megawatts.Value"
        Me.HmiLabel13.Text = "9999.99"
        Me.HmiLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(4, 136)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(180, 20)
        Me.Label28.TabIndex = 222
        Me.Label28.Text = "CTG Megawatts"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(272, 52)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 20)
        Me.Label9.TabIndex = 78
        Me.Label9.Text = "ppm"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel5
        '
        Me.HmiLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel5.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel5.IOS = Nothing
        Me.HmiLabel5.Location = New System.Drawing.Point(204, 52)
        Me.HmiLabel5.Name = "HmiLabel5"
        Me.HmiLabel5.Size = New System.Drawing.Size(64, 20)
        Me.HmiLabel5.TabIndex = 77
        Me.HmiLabel5.TagNameToRead = "T.Stack.CO.ValueNonCalCorrected"
        Me.HmiLabel5.Text = "9999.99"
        Me.HmiLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 52)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(180, 20)
        Me.Label10.TabIndex = 76
        Me.Label10.Text = "Stack CO"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiMultiStateLabel4
        '
        Me.HmiMultiStateLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel4.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel4.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel4.IOS = Nothing
        Me.HmiMultiStateLabel4.Location = New System.Drawing.Point(348, 56)
        Me.HmiMultiStateLabel4.Name = "HmiMultiStateLabel4"
        Me.HmiMultiStateLabel4.Size = New System.Drawing.Size(180, 16)
        HmiLabelStateDefinition91.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition91.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition91.TagValue = "0"
        HmiLabelStateDefinition91.Text = "Good"
        HmiLabelStateDefinition92.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition92.Flash = True
        HmiLabelStateDefinition92.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition92.TagValue = "11"
        HmiLabelStateDefinition92.Text = "Out of control"
        HmiLabelStateDefinition93.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition93.Flash = True
        HmiLabelStateDefinition93.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition93.TagValue = "12"
        HmiLabelStateDefinition93.Text = "Out of control"
        HmiLabelStateDefinition94.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition94.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition94.TagValue = "13"
        HmiLabelStateDefinition94.Text = "Process Down"
        HmiLabelStateDefinition95.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition95.Flash = True
        HmiLabelStateDefinition95.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition95.TagValue = "14"
        HmiLabelStateDefinition95.Text = "Cal Check In Progress"
        HmiLabelStateDefinition96.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition96.Flash = True
        HmiLabelStateDefinition96.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition96.TagValue = "15"
        HmiLabelStateDefinition96.Text = "Maintenance"
        HmiLabelStateDefinition97.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition97.Flash = True
        HmiLabelStateDefinition97.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition97.TagValue = "16"
        HmiLabelStateDefinition97.Text = "Analyzer Malfunction"
        HmiLabelStateDefinition98.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition98.Flash = True
        HmiLabelStateDefinition98.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition98.TagValue = "17"
        HmiLabelStateDefinition98.Text = "Analyzer Malfunction"
        HmiLabelStateDefinition99.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition99.Flash = True
        HmiLabelStateDefinition99.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition99.TagValue = "18"
        HmiLabelStateDefinition99.Text = "Error: MC18"
        HmiLabelStateDefinition100.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition100.Flash = True
        HmiLabelStateDefinition100.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition100.TagValue = "19"
        HmiLabelStateDefinition100.Text = "Sample Handling Fault"
        HmiLabelStateDefinition101.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition101.Flash = True
        HmiLabelStateDefinition101.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition101.TagValue = "20"
        HmiLabelStateDefinition101.Text = "Maintenance"
        HmiLabelStateDefinition102.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition102.Flash = True
        HmiLabelStateDefinition102.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition102.TagValue = "21"
        HmiLabelStateDefinition102.Text = "Error: MC21"
        HmiLabelStateDefinition103.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition103.Flash = True
        HmiLabelStateDefinition103.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition103.TagValue = "23"
        HmiLabelStateDefinition103.Text = "Process Down - Share"
        HmiLabelStateDefinition104.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition104.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition104.TagValue = "24"
        HmiLabelStateDefinition104.Text = "Share - other train in cal"
        HmiLabelStateDefinition105.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition105.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition105.TagValue = "25"
        HmiLabelStateDefinition105.Text = "Backflush"
        HmiLabelStateDefinition106.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition106.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition106.TagValue = "29"
        HmiLabelStateDefinition106.Text = "Process Down - cal in progress"
        HmiLabelStateDefinition107.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition107.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition107.TagValue = "30"
        HmiLabelStateDefinition107.Text = "Share"
        HmiLabelStateDefinition108.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition108.Flash = True
        HmiLabelStateDefinition108.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition108.TagValue = "31"
        HmiLabelStateDefinition108.Text = "Out Of Range"
        HmiLabelStateDefinition109.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition109.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition109.TagValue = "32"
        HmiLabelStateDefinition109.Text = "Process Down - out of range"
        HmiLabelStateDefinition110.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition110.Flash = True
        HmiLabelStateDefinition110.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition110.TagValue = "33"
        HmiLabelStateDefinition110.Text = "Data Not QA"
        HmiLabelStateDefinition111.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition111.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition111.TagValue = "35"
        HmiLabelStateDefinition111.Text = "Replaced with 200%"
        HmiLabelStateDefinition112.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition112.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition112.TagValue = "36"
        HmiLabelStateDefinition112.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition91)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition92)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition93)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition94)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition95)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition96)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition97)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition98)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition99)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition100)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition101)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition102)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition103)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition104)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition105)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition106)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition107)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition108)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition109)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition110)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition111)
        Me.HmiMultiStateLabel4.States.Add(HmiLabelStateDefinition112)
        Me.HmiMultiStateLabel4.TabIndex = 197
        Me.HmiMultiStateLabel4.TagNameToRead = "T.Stack.CO.MC"
        Me.HmiMultiStateLabel4.Text = "<monitor code>"
        '
        'HmiMultiStateLabel16
        '
        Me.HmiMultiStateLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel16.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel16.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel16.IOS = Nothing
        Me.HmiMultiStateLabel16.Location = New System.Drawing.Point(348, 76)
        Me.HmiMultiStateLabel16.Name = "HmiMultiStateLabel16"
        Me.HmiMultiStateLabel16.Size = New System.Drawing.Size(180, 16)
        HmiLabelStateDefinition113.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition113.ForeColor = System.Drawing.Color.MediumBlue
        HmiLabelStateDefinition113.TagValue = "0"
        HmiLabelStateDefinition113.Text = "Good"
        HmiLabelStateDefinition114.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition114.Flash = True
        HmiLabelStateDefinition114.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition114.TagValue = "11"
        HmiLabelStateDefinition114.Text = "Out of control"
        HmiLabelStateDefinition115.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition115.Flash = True
        HmiLabelStateDefinition115.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition115.TagValue = "12"
        HmiLabelStateDefinition115.Text = "Out of control"
        HmiLabelStateDefinition116.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition116.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition116.TagValue = "13"
        HmiLabelStateDefinition116.Text = "Process Down"
        HmiLabelStateDefinition117.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition117.Flash = True
        HmiLabelStateDefinition117.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition117.TagValue = "14"
        HmiLabelStateDefinition117.Text = "Cal Check In Progress"
        HmiLabelStateDefinition118.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition118.Flash = True
        HmiLabelStateDefinition118.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition118.TagValue = "15"
        HmiLabelStateDefinition118.Text = "Maintenance"
        HmiLabelStateDefinition119.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition119.Flash = True
        HmiLabelStateDefinition119.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition119.TagValue = "16"
        HmiLabelStateDefinition119.Text = "Analyzer Malfunction"
        HmiLabelStateDefinition120.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition120.Flash = True
        HmiLabelStateDefinition120.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition120.TagValue = "17"
        HmiLabelStateDefinition120.Text = "Analyzer Malfunction"
        HmiLabelStateDefinition121.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition121.Flash = True
        HmiLabelStateDefinition121.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition121.TagValue = "18"
        HmiLabelStateDefinition121.Text = "Error: MC18"
        HmiLabelStateDefinition122.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition122.Flash = True
        HmiLabelStateDefinition122.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition122.TagValue = "19"
        HmiLabelStateDefinition122.Text = "Sample Handling Fault"
        HmiLabelStateDefinition123.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition123.Flash = True
        HmiLabelStateDefinition123.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition123.TagValue = "20"
        HmiLabelStateDefinition123.Text = "Maintenance"
        HmiLabelStateDefinition124.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition124.Flash = True
        HmiLabelStateDefinition124.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition124.TagValue = "21"
        HmiLabelStateDefinition124.Text = "Error: MC21"
        HmiLabelStateDefinition125.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition125.Flash = True
        HmiLabelStateDefinition125.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition125.TagValue = "23"
        HmiLabelStateDefinition125.Text = "Process Down - Share"
        HmiLabelStateDefinition126.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition126.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition126.TagValue = "24"
        HmiLabelStateDefinition126.Text = "Share - other train in cal"
        HmiLabelStateDefinition127.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition127.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition127.TagValue = "25"
        HmiLabelStateDefinition127.Text = "Backflush"
        HmiLabelStateDefinition128.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition128.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition128.TagValue = "29"
        HmiLabelStateDefinition128.Text = "Process Down - cal in progress"
        HmiLabelStateDefinition129.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition129.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition129.TagValue = "30"
        HmiLabelStateDefinition129.Text = "Share"
        HmiLabelStateDefinition130.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition130.Flash = True
        HmiLabelStateDefinition130.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition130.TagValue = "31"
        HmiLabelStateDefinition130.Text = "Out Of Range"
        HmiLabelStateDefinition131.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition131.ForeColor = System.Drawing.SystemColors.GrayText
        HmiLabelStateDefinition131.TagValue = "32"
        HmiLabelStateDefinition131.Text = "Process Down - out of range"
        HmiLabelStateDefinition132.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition132.Flash = True
        HmiLabelStateDefinition132.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition132.TagValue = "33"
        HmiLabelStateDefinition132.Text = "Data Not QA"
        HmiLabelStateDefinition133.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition133.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition133.TagValue = "35"
        HmiLabelStateDefinition133.Text = "Replaced with 200%"
        HmiLabelStateDefinition134.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition134.ForeColor = System.Drawing.Color.Orange
        HmiLabelStateDefinition134.TagValue = "36"
        HmiLabelStateDefinition134.Text = "Replaced with 200%"
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition113)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition114)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition115)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition116)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition117)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition118)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition119)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition120)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition121)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition122)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition123)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition124)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition125)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition126)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition127)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition128)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition129)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition130)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition131)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition132)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition133)
        Me.HmiMultiStateLabel16.States.Add(HmiLabelStateDefinition134)
        Me.HmiMultiStateLabel16.TabIndex = 245
        Me.HmiMultiStateLabel16.TagNameToRead = "T.Stack.O2.MC"
        Me.HmiMultiStateLabel16.Text = "<monitor code>"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(272, 72)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(72, 20)
        Me.Label29.TabIndex = 244
        Me.Label29.Text = "%"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel14
        '
        Me.HmiLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel14.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel14.IOS = Nothing
        Me.HmiLabel14.Location = New System.Drawing.Point(204, 72)
        Me.HmiLabel14.Name = "HmiLabel14"
        Me.HmiLabel14.Size = New System.Drawing.Size(64, 20)
        Me.HmiLabel14.TabIndex = 243
        Me.HmiLabel14.TagNameToRead = "T.Stack.O2.ValueNonCalCorrected"
        Me.HmiLabel14.Text = "9999.99"
        Me.HmiLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(4, 72)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(180, 20)
        Me.Label30.TabIndex = 242
        Me.Label30.Text = "Stack O2"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(272, 216)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 20)
        Me.Label16.TabIndex = 252
        Me.Label16.Text = "°F"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel8
        '
        Me.HmiLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiLabel8.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLabel8.IOS = Nothing
        Me.HmiLabel8.Location = New System.Drawing.Point(192, 216)
        Me.HmiLabel8.Name = "HmiLabel8"
        Me.HmiLabel8.Size = New System.Drawing.Size(76, 20)
        Me.HmiLabel8.TabIndex = 251
        Me.HmiLabel8.TagNameToRead = "T.Unit.Data.StackProbeTemp.Value"
        Me.HmiLabel8.Text = "9999.99"
        Me.HmiLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(4, 216)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(180, 20)
        Me.Label17.TabIndex = 250
        Me.Label17.Text = "Stack Probe Temperature"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(272, 336)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 20)
        Me.Label19.TabIndex = 256
        Me.Label19.Text = "GPH"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLabel9
        '
        Me.HmiLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
End Class
