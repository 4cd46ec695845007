<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Screen_Temperature_Setup
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim HMILabelStateDefinition7 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Dim HMILabelStateDefinition8 As Privelin.Realview.HMIControls.HMILabelStateDefinition = New Privelin.Realview.HMIControls.HMILabelStateDefinition
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.HmiEditBox3 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.HmiEditBox4 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.HmiEditBox7 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.HmiEditBox8 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.HmiFlashControl1 = New Privelin.Realview.HMIControls.HMIFlashControl(Me.components)
        Me.ScreenTitle = New System.Windows.Forms.Label
        Me.HmiMultiStateLabel1 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.HmiTimeLabel1 = New Privelin.Realview.HMIControls.HMITimeLabel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.HmiEditBox2 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.HmiEditBox6 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.HmiEditBox1 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.HmiEditBox5 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.HmiEditBox9 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.HmiEditBox3)
        Me.GroupBox2.Controls.Add(Me.HmiEditBox4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 45)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(581, 110)
        Me.GroupBox2.TabIndex = 239
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Stack Heated Sample Line-1 Temperature"
        '
        'HmiEditBox3
        '
        '
        '
        '
        Me.HmiEditBox3.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox3.CancelButton.ImageIndex = 2
        Me.HmiEditBox3.CancelButton.Location = New System.Drawing.Point(61, 0)
        Me.HmiEditBox3.CancelButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox3.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox3.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox3.CancelButton.TabIndex = 4
        '
        '
        '
        Me.HmiEditBox3.DisplayBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox3.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox3.DisplayBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox3.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox3.DisplayBox.Size = New System.Drawing.Size(83, 22)
        Me.HmiEditBox3.DisplayBox.TabIndex = 2
        Me.HmiEditBox3.DisplayBox.Text = "9999"
        Me.HmiEditBox3.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '
        '
        Me.HmiEditBox3.EditBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox3.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox3.EditBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox3.EditBox.Name = "txtEditBox"
        Me.HmiEditBox3.EditBox.Size = New System.Drawing.Size(39, 22)
        Me.HmiEditBox3.EditBox.TabIndex = 3
        Me.HmiEditBox3.EditBox.Text = "EditBox"
        '
        '
        '
        Me.HmiEditBox3.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox3.EditButton.ImageIndex = 0
        Me.HmiEditBox3.EditButton.Location = New System.Drawing.Point(61, 0)
        Me.HmiEditBox3.EditButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox3.EditButton.Name = "cmdEdit"
        Me.HmiEditBox3.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox3.EditButton.TabIndex = 2
        '
        '
        '
        Me.HmiEditBox3.EditDisplayBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox3.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox3.EditDisplayBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox3.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox3.EditDisplayBox.Size = New System.Drawing.Size(61, 22)
        Me.HmiEditBox3.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox3.EditDisplayBox.Text = "999.99"
        Me.HmiEditBox3.EditDisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox3.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox3.IOS = Nothing
        Me.HmiEditBox3.Location = New System.Drawing.Point(228, 49)
        Me.HmiEditBox3.Name = "HmiEditBox3"
        Me.HmiEditBox3.Size = New System.Drawing.Size(83, 22)
        Me.HmiEditBox3.TabIndex = 16
        Me.HmiEditBox3.TagNameToRead = "T.Signal.StackHSLTemp1.Control.OnlineSetpoint"
        Me.HmiEditBox3.TagNameToWrite = "T.Signal.StackHSLTemp1.Control.OnlineSetpoint"
        '
        '
        '
        Me.HmiEditBox3.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox3.WriteButton.ImageIndex = 1
        Me.HmiEditBox3.WriteButton.Location = New System.Drawing.Point(39, 0)
        Me.HmiEditBox3.WriteButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox3.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox3.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox3.WriteButton.TabIndex = 3
        '
        'HmiEditBox4
        '
        '
        '
        '
        Me.HmiEditBox4.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox4.CancelButton.ImageIndex = 2
        Me.HmiEditBox4.CancelButton.Location = New System.Drawing.Point(61, 0)
        Me.HmiEditBox4.CancelButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox4.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox4.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox4.CancelButton.TabIndex = 4
        '
        '
        '
        Me.HmiEditBox4.DisplayBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox4.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox4.DisplayBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox4.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox4.DisplayBox.Size = New System.Drawing.Size(83, 22)
        Me.HmiEditBox4.DisplayBox.TabIndex = 2
        Me.HmiEditBox4.DisplayBox.Text = "9999"
        Me.HmiEditBox4.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '
        '
        Me.HmiEditBox4.EditBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox4.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox4.EditBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox4.EditBox.Name = "txtEditBox"
        Me.HmiEditBox4.EditBox.Size = New System.Drawing.Size(39, 22)
        Me.HmiEditBox4.EditBox.TabIndex = 3
        Me.HmiEditBox4.EditBox.Text = "EditBox"
        '
        '
        '
        Me.HmiEditBox4.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox4.EditButton.ImageIndex = 0
        Me.HmiEditBox4.EditButton.Location = New System.Drawing.Point(61, 0)
        Me.HmiEditBox4.EditButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox4.EditButton.Name = "cmdEdit"
        Me.HmiEditBox4.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox4.EditButton.TabIndex = 2
        '
        '
        '
        Me.HmiEditBox4.EditDisplayBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox4.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox4.EditDisplayBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox4.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox4.EditDisplayBox.Size = New System.Drawing.Size(61, 22)
        Me.HmiEditBox4.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox4.EditDisplayBox.Text = "999.99"
        Me.HmiEditBox4.EditDisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox4.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox4.IOS = Nothing
        Me.HmiEditBox4.Location = New System.Drawing.Point(228, 21)
        Me.HmiEditBox4.Name = "HmiEditBox4"
        Me.HmiEditBox4.Size = New System.Drawing.Size(83, 22)
        Me.HmiEditBox4.TabIndex = 15
        Me.HmiEditBox4.TagNameToRead = "T.Signal.StackHSLTemp1.Control.OfflineSetpoint"
        Me.HmiEditBox4.TagNameToWrite = "T.Signal.StackHSLTemp1.Control.OfflineSetpoint"
        '
        '
        '
        Me.HmiEditBox4.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox4.WriteButton.ImageIndex = 1
        Me.HmiEditBox4.WriteButton.Location = New System.Drawing.Point(39, 0)
        Me.HmiEditBox4.WriteButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox4.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox4.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox4.WriteButton.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(69, 49)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(138, 22)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "High Alarm Setpoint:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(53, 21)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(154, 22)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Low Alarm Setpoint:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.HmiEditBox7)
        Me.GroupBox3.Controls.Add(Me.HmiEditBox8)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 283)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(581, 110)
        Me.GroupBox3.TabIndex = 240
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Shelter Temperature"
        '
        'HmiEditBox7
        '
        '
        '
        '
        Me.HmiEditBox7.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox7.CancelButton.ImageIndex = 2
        Me.HmiEditBox7.CancelButton.Location = New System.Drawing.Point(61, 0)
        Me.HmiEditBox7.CancelButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox7.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox7.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox7.CancelButton.TabIndex = 4
        '
        '
        '
        Me.HmiEditBox7.DisplayBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox7.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox7.DisplayBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox7.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox7.DisplayBox.Size = New System.Drawing.Size(83, 22)
        Me.HmiEditBox7.DisplayBox.TabIndex = 2
        Me.HmiEditBox7.DisplayBox.Text = "9999"
        Me.HmiEditBox7.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '
        '
        Me.HmiEditBox7.EditBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox7.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox7.EditBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox7.EditBox.Name = "txtEditBox"
        Me.HmiEditBox7.EditBox.Size = New System.Drawing.Size(39, 22)
        Me.HmiEditBox7.EditBox.TabIndex = 3
        Me.HmiEditBox7.EditBox.Text = "EditBox"
        '
        '
        '
        Me.HmiEditBox7.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox7.EditButton.ImageIndex = 0
        Me.HmiEditBox7.EditButton.Location = New System.Drawing.Point(61, 0)
        Me.HmiEditBox7.EditButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox7.EditButton.Name = "cmdEdit"
        Me.HmiEditBox7.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox7.EditButton.TabIndex = 2
        '
        '
        '
        Me.HmiEditBox7.EditDisplayBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox7.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox7.EditDisplayBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox7.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox7.EditDisplayBox.Size = New System.Drawing.Size(61, 22)
        Me.HmiEditBox7.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox7.EditDisplayBox.Text = "999.99"
        Me.HmiEditBox7.EditDisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox7.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox7.IOS = Nothing
        Me.HmiEditBox7.Location = New System.Drawing.Point(228, 49)
        Me.HmiEditBox7.Name = "HmiEditBox7"
        Me.HmiEditBox7.Size = New System.Drawing.Size(83, 22)
        Me.HmiEditBox7.TabIndex = 16
        Me.HmiEditBox7.TagNameToRead = "T.Signal.Cabinet.HighSetpoint"
        Me.HmiEditBox7.TagNameToWrite = "T.Signal.Cabinet.HighSetpoint"
        '
        '
        '
        Me.HmiEditBox7.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox7.WriteButton.ImageIndex = 1
        Me.HmiEditBox7.WriteButton.Location = New System.Drawing.Point(39, 0)
        Me.HmiEditBox7.WriteButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox7.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox7.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox7.WriteButton.TabIndex = 3
        '
        'HmiEditBox8
        '
        '
        '
        '
        Me.HmiEditBox8.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox8.CancelButton.ImageIndex = 2
        Me.HmiEditBox8.CancelButton.Location = New System.Drawing.Point(61, 0)
        Me.HmiEditBox8.CancelButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox8.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox8.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox8.CancelButton.TabIndex = 4
        '
        '
        '
        Me.HmiEditBox8.DisplayBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox8.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox8.DisplayBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox8.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox8.DisplayBox.Size = New System.Drawing.Size(83, 22)
        Me.HmiEditBox8.DisplayBox.TabIndex = 2
        Me.HmiEditBox8.DisplayBox.Text = "9999"
        Me.HmiEditBox8.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '
        '
        Me.HmiEditBox8.EditBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox8.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox8.EditBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox8.EditBox.Name = "txtEditBox"
        Me.HmiEditBox8.EditBox.Size = New System.Drawing.Size(39, 22)
        Me.HmiEditBox8.EditBox.TabIndex = 3
        Me.HmiEditBox8.EditBox.Text = "EditBox"
        '
        '
        '
        Me.HmiEditBox8.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox8.EditButton.ImageIndex = 0
        Me.HmiEditBox8.EditButton.Location = New System.Drawing.Point(61, 0)
        Me.HmiEditBox8.EditButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox8.EditButton.Name = "cmdEdit"
        Me.HmiEditBox8.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox8.EditButton.TabIndex = 2
        '
        '
        '
        Me.HmiEditBox8.EditDisplayBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox8.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox8.EditDisplayBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox8.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox8.EditDisplayBox.Size = New System.Drawing.Size(61, 22)
        Me.HmiEditBox8.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox8.EditDisplayBox.Text = "999.99"
        Me.HmiEditBox8.EditDisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox8.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox8.IOS = Nothing
        Me.HmiEditBox8.Location = New System.Drawing.Point(228, 21)
        Me.HmiEditBox8.Name = "HmiEditBox8"
        Me.HmiEditBox8.Size = New System.Drawing.Size(83, 22)
        Me.HmiEditBox8.TabIndex = 15
        Me.HmiEditBox8.TagNameToRead = "T.Signal.Cabinet.LowSetpoint"
        Me.HmiEditBox8.TagNameToWrite = "T.Signal.Cabinet.LowSetpoint"
        '
        '
        '
        Me.HmiEditBox8.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox8.WriteButton.ImageIndex = 1
        Me.HmiEditBox8.WriteButton.Location = New System.Drawing.Point(39, 0)
        Me.HmiEditBox8.WriteButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox8.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox8.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox8.WriteButton.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(49, 49)
        Me.Label7.Margin = New System.Windows.Forms.Padding(3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(158, 22)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "High Alarm Setpoint:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(65, 21)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(142, 22)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Low Alarm Setpoint:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ScreenTitle
        '
        Me.ScreenTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScreenTitle.Location = New System.Drawing.Point(16, 4)
        Me.ScreenTitle.Name = "ScreenTitle"
        Me.ScreenTitle.Size = New System.Drawing.Size(228, 24)
        Me.ScreenTitle.TabIndex = 243
        Me.ScreenTitle.Text = "Temperature Settings"
        '
        'HmiMultiStateLabel1
        '
        Me.HmiMultiStateLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiMultiStateLabel1.ForeColor = System.Drawing.Color.RosyBrown
        Me.HmiMultiStateLabel1.ForeColorFlashOff = System.Drawing.SystemColors.GrayText
        Me.HmiMultiStateLabel1.IOS = Nothing
        Me.HmiMultiStateLabel1.Location = New System.Drawing.Point(376, 8)
        Me.HmiMultiStateLabel1.Name = "HmiMultiStateLabel1"
        Me.HmiMultiStateLabel1.Size = New System.Drawing.Size(48, 20)
        HMILabelStateDefinition7.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition7.ForeColor = System.Drawing.SystemColors.ControlText
        HMILabelStateDefinition7.TagValue = "0"
        HMILabelStateDefinition7.Text = ""
        HMILabelStateDefinition8.BackColor = System.Drawing.SystemColors.Control
        HMILabelStateDefinition8.Flash = True
        HMILabelStateDefinition8.ForeColor = System.Drawing.Color.Red
        HMILabelStateDefinition8.TagValue = "1"
        HMILabelStateDefinition8.Text = "Alarm"
        Me.HmiMultiStateLabel1.States.Add(HMILabelStateDefinition7)
        Me.HmiMultiStateLabel1.States.Add(HMILabelStateDefinition8)
        Me.HmiMultiStateLabel1.TabIndex = 244
        Me.HmiMultiStateLabel1.TagNameToRead = "T.CEMS.Status.AnyAlarmOn"
        Me.HmiMultiStateLabel1.Text = "Alarm"
        '
        'HmiTimeLabel1
        '
        Me.HmiTimeLabel1.DisplayFormat = "yyyy/MM/dd HH:mm:ss"
        Me.HmiTimeLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.HmiTimeLabel1.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiTimeLabel1.IOS = Nothing
        Me.HmiTimeLabel1.Location = New System.Drawing.Point(432, 8)
        Me.HmiTimeLabel1.Name = "HmiTimeLabel1"
        Me.HmiTimeLabel1.Size = New System.Drawing.Size(148, 20)
        Me.HmiTimeLabel1.TabIndex = 245
        Me.HmiTimeLabel1.TagNameForDay = "T.PLCClock.Day"
        Me.HmiTimeLabel1.TagNameForHour = "T.PLCClock.Hour"
        Me.HmiTimeLabel1.TagNameForMinute = "T.PLCClock.Minute"
        Me.HmiTimeLabel1.TagNameForMonth = "T.PLCClock.Month"
        Me.HmiTimeLabel1.TagNameForSecond = "T.PLCClock.Second"
        Me.HmiTimeLabel1.TagNameForYear = "T.PLCClock.Year"
        Me.HmiTimeLabel1.Text = "0000/00/00 00:00:00"
        Me.HmiTimeLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.HmiEditBox2)
        Me.GroupBox1.Controls.Add(Me.HmiEditBox6)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 163)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(581, 110)
        Me.GroupBox1.TabIndex = 246
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Stack Heated Sample Line-2 Temperature"
        '
        'HmiEditBox2
        '
        '
        '
        '
        Me.HmiEditBox2.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox2.CancelButton.ImageIndex = 2
        Me.HmiEditBox2.CancelButton.Location = New System.Drawing.Point(61, 0)
        Me.HmiEditBox2.CancelButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox2.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox2.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox2.CancelButton.TabIndex = 4
        '
        '
        '
        Me.HmiEditBox2.DisplayBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox2.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox2.DisplayBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox2.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox2.DisplayBox.Size = New System.Drawing.Size(83, 22)
        Me.HmiEditBox2.DisplayBox.TabIndex = 2
        Me.HmiEditBox2.DisplayBox.Text = "9999"
        Me.HmiEditBox2.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '
        '
        Me.HmiEditBox2.EditBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox2.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox2.EditBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox2.EditBox.Name = "txtEditBox"
        Me.HmiEditBox2.EditBox.Size = New System.Drawing.Size(39, 22)
        Me.HmiEditBox2.EditBox.TabIndex = 3
        Me.HmiEditBox2.EditBox.Text = "EditBox"
        '
        '
        '
        Me.HmiEditBox2.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox2.EditButton.ImageIndex = 0
        Me.HmiEditBox2.EditButton.Location = New System.Drawing.Point(61, 0)
        Me.HmiEditBox2.EditButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox2.EditButton.Name = "cmdEdit"
        Me.HmiEditBox2.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox2.EditButton.TabIndex = 2
        '
        '
        '
        Me.HmiEditBox2.EditDisplayBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox2.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox2.EditDisplayBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox2.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox2.EditDisplayBox.Size = New System.Drawing.Size(61, 22)
        Me.HmiEditBox2.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox2.EditDisplayBox.Text = "999.99"
        Me.HmiEditBox2.EditDisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox2.IOS = Nothing
        Me.HmiEditBox2.Location = New System.Drawing.Point(228, 49)
        Me.HmiEditBox2.Name = "HmiEditBox2"
        Me.HmiEditBox2.Size = New System.Drawing.Size(83, 22)
        Me.HmiEditBox2.TabIndex = 16
        Me.HmiEditBox2.TagNameToRead = "T.Signal.StackHSLTemp2.Control.OnlineSetpoint"
        Me.HmiEditBox2.TagNameToWrite = "T.Signal.StackHSLTemp2.Control.OnlineSetpoint"
        '
        '
        '
        Me.HmiEditBox2.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox2.WriteButton.ImageIndex = 1
        Me.HmiEditBox2.WriteButton.Location = New System.Drawing.Point(39, 0)
        Me.HmiEditBox2.WriteButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox2.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox2.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox2.WriteButton.TabIndex = 3
        '
        'HmiEditBox6
        '
        '
        '
        '
        Me.HmiEditBox6.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox6.CancelButton.ImageIndex = 2
        Me.HmiEditBox6.CancelButton.Location = New System.Drawing.Point(61, 0)
        Me.HmiEditBox6.CancelButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox6.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox6.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox6.CancelButton.TabIndex = 4
        '
        '
        '
        Me.HmiEditBox6.DisplayBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox6.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox6.DisplayBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox6.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox6.DisplayBox.Size = New System.Drawing.Size(83, 22)
        Me.HmiEditBox6.DisplayBox.TabIndex = 2
        Me.HmiEditBox6.DisplayBox.Text = "9999"
        Me.HmiEditBox6.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '
        '
        Me.HmiEditBox6.EditBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox6.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox6.EditBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox6.EditBox.Name = "txtEditBox"
        Me.HmiEditBox6.EditBox.Size = New System.Drawing.Size(39, 22)
        Me.HmiEditBox6.EditBox.TabIndex = 3
        Me.HmiEditBox6.EditBox.Text = "EditBox"
        '
        '
        '
        Me.HmiEditBox6.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox6.EditButton.ImageIndex = 0
        Me.HmiEditBox6.EditButton.Location = New System.Drawing.Point(61, 0)
        Me.HmiEditBox6.EditButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox6.EditButton.Name = "cmdEdit"
        Me.HmiEditBox6.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox6.EditButton.TabIndex = 2
        '
        '
        '
        Me.HmiEditBox6.EditDisplayBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox6.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox6.EditDisplayBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox6.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox6.EditDisplayBox.Size = New System.Drawing.Size(61, 22)
        Me.HmiEditBox6.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox6.EditDisplayBox.Text = "999.99"
        Me.HmiEditBox6.EditDisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox6.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox6.IOS = Nothing
        Me.HmiEditBox6.Location = New System.Drawing.Point(228, 21)
        Me.HmiEditBox6.Name = "HmiEditBox6"
        Me.HmiEditBox6.Size = New System.Drawing.Size(83, 22)
        Me.HmiEditBox6.TabIndex = 15
        Me.HmiEditBox6.TagNameToRead = "T.Signal.StackHSLTemp2.Control.OfflineSetpoint"
        Me.HmiEditBox6.TagNameToWrite = "T.Signal.StackHSLTemp2.Control.OfflineSetpoint"
        '
        '
        '
        Me.HmiEditBox6.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox6.WriteButton.ImageIndex = 1
        Me.HmiEditBox6.WriteButton.Location = New System.Drawing.Point(39, 0)
        Me.HmiEditBox6.WriteButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox6.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox6.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox6.WriteButton.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(73, 49)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 22)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "High Alarm Setpoint:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(57, 21)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 22)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Low Alarm Setpoint:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.HmiEditBox1)
        Me.GroupBox4.Controls.Add(Me.HmiEditBox5)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox4.Location = New System.Drawing.Point(5, 403)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(581, 110)
        Me.GroupBox4.TabIndex = 247
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Stack Probe Temperature"
        '
        'HmiEditBox1
        '
        '
        '
        '
        Me.HmiEditBox1.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox1.CancelButton.ImageIndex = 2
        Me.HmiEditBox1.CancelButton.Location = New System.Drawing.Point(61, 0)
        Me.HmiEditBox1.CancelButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox1.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox1.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox1.CancelButton.TabIndex = 4
        '
        '
        '
        Me.HmiEditBox1.DisplayBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox1.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox1.DisplayBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox1.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox1.DisplayBox.Size = New System.Drawing.Size(83, 22)
        Me.HmiEditBox1.DisplayBox.TabIndex = 2
        Me.HmiEditBox1.DisplayBox.Text = "9999"
        Me.HmiEditBox1.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '
        '
        Me.HmiEditBox1.EditBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox1.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox1.EditBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox1.EditBox.Name = "txtEditBox"
        Me.HmiEditBox1.EditBox.Size = New System.Drawing.Size(39, 22)
        Me.HmiEditBox1.EditBox.TabIndex = 3
        Me.HmiEditBox1.EditBox.Text = "EditBox"
        '
        '
        '
        Me.HmiEditBox1.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox1.EditButton.ImageIndex = 0
        Me.HmiEditBox1.EditButton.Location = New System.Drawing.Point(61, 0)
        Me.HmiEditBox1.EditButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox1.EditButton.Name = "cmdEdit"
        Me.HmiEditBox1.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox1.EditButton.TabIndex = 2
        '
        '
        '
        Me.HmiEditBox1.EditDisplayBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox1.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox1.EditDisplayBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox1.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox1.EditDisplayBox.Size = New System.Drawing.Size(61, 22)
        Me.HmiEditBox1.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox1.EditDisplayBox.Text = "999.99"
        Me.HmiEditBox1.EditDisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox1.IOS = Nothing
        Me.HmiEditBox1.Location = New System.Drawing.Point(228, 49)
        Me.HmiEditBox1.Name = "HmiEditBox1"
        Me.HmiEditBox1.Size = New System.Drawing.Size(83, 22)
        Me.HmiEditBox1.TabIndex = 16
        Me.HmiEditBox1.TagNameToRead = "T.Signal.StackProbeTemp.Control.HighSetpoint"
        Me.HmiEditBox1.TagNameToWrite = "T.Signal.StackProbeTemp.Control.HighSetpoint"
        '
        '
        '
        Me.HmiEditBox1.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox1.WriteButton.ImageIndex = 1
        Me.HmiEditBox1.WriteButton.Location = New System.Drawing.Point(39, 0)
        Me.HmiEditBox1.WriteButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox1.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox1.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox1.WriteButton.TabIndex = 3
        '
        'HmiEditBox5
        '
        '
        '
        '
        Me.HmiEditBox5.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox5.CancelButton.ImageIndex = 2
        Me.HmiEditBox5.CancelButton.Location = New System.Drawing.Point(61, 0)
        Me.HmiEditBox5.CancelButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox5.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox5.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox5.CancelButton.TabIndex = 4
        '
        '
        '
        Me.HmiEditBox5.DisplayBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox5.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox5.DisplayBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox5.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox5.DisplayBox.Size = New System.Drawing.Size(83, 22)
        Me.HmiEditBox5.DisplayBox.TabIndex = 2
        Me.HmiEditBox5.DisplayBox.Text = "9999"
        Me.HmiEditBox5.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '
        '
        Me.HmiEditBox5.EditBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox5.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox5.EditBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox5.EditBox.Name = "txtEditBox"
        Me.HmiEditBox5.EditBox.Size = New System.Drawing.Size(39, 22)
        Me.HmiEditBox5.EditBox.TabIndex = 3
        Me.HmiEditBox5.EditBox.Text = "EditBox"
        '
        '
        '
        Me.HmiEditBox5.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox5.EditButton.ImageIndex = 0
        Me.HmiEditBox5.EditButton.Location = New System.Drawing.Point(61, 0)
        Me.HmiEditBox5.EditButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox5.EditButton.Name = "cmdEdit"
        Me.HmiEditBox5.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox5.EditButton.TabIndex = 2
        '
        '
        '
        Me.HmiEditBox5.EditDisplayBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox5.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox5.EditDisplayBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox5.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox5.EditDisplayBox.Size = New System.Drawing.Size(61, 22)
        Me.HmiEditBox5.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox5.EditDisplayBox.Text = "999.99"
        Me.HmiEditBox5.EditDisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox5.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox5.IOS = Nothing
        Me.HmiEditBox5.Location = New System.Drawing.Point(228, 21)
        Me.HmiEditBox5.Name = "HmiEditBox5"
        Me.HmiEditBox5.Size = New System.Drawing.Size(83, 22)
        Me.HmiEditBox5.TabIndex = 15
        Me.HmiEditBox5.TagNameToRead = "T.Signal.StackProbeTemp.Control.LowSetpoint"
        Me.HmiEditBox5.TagNameToWrite = "T.Signal.StackProbeTemp.Control.LowSetpoint"
        '
        '
        '
        Me.HmiEditBox5.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox5.WriteButton.ImageIndex = 1
        Me.HmiEditBox5.WriteButton.Location = New System.Drawing.Point(39, 0)
        Me.HmiEditBox5.WriteButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox5.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox5.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox5.WriteButton.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(69, 49)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(138, 22)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "High Alarm Setpoint:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(53, 21)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(154, 22)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Low Alarm Setpoint:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.HmiEditBox9)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox5.Location = New System.Drawing.Point(5, 523)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(581, 110)
        Me.GroupBox5.TabIndex = 248
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "ChillerTemperature"
        '
        'HmiEditBox9
        '
        '
        '
        '
        Me.HmiEditBox9.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox9.CancelButton.ImageIndex = 2
        Me.HmiEditBox9.CancelButton.Location = New System.Drawing.Point(61, 0)
        Me.HmiEditBox9.CancelButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox9.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox9.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox9.CancelButton.TabIndex = 4
        '
        '
        '
        Me.HmiEditBox9.DisplayBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox9.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox9.DisplayBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox9.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox9.DisplayBox.Size = New System.Drawing.Size(83, 22)
        Me.HmiEditBox9.DisplayBox.TabIndex = 2
        Me.HmiEditBox9.DisplayBox.Text = "9999"
        Me.HmiEditBox9.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '
        '
        Me.HmiEditBox9.EditBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox9.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox9.EditBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox9.EditBox.Name = "txtEditBox"
        Me.HmiEditBox9.EditBox.Size = New System.Drawing.Size(39, 22)
        Me.HmiEditBox9.EditBox.TabIndex = 3
        Me.HmiEditBox9.EditBox.Text = "EditBox"
        '
        '
        '
        Me.HmiEditBox9.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox9.EditButton.ImageIndex = 0
        Me.HmiEditBox9.EditButton.Location = New System.Drawing.Point(61, 0)
        Me.HmiEditBox9.EditButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox9.EditButton.Name = "cmdEdit"
        Me.HmiEditBox9.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox9.EditButton.TabIndex = 2
        '
        '
        '
        Me.HmiEditBox9.EditDisplayBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HmiEditBox9.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox9.EditDisplayBox.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox9.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox9.EditDisplayBox.Size = New System.Drawing.Size(61, 22)
        Me.HmiEditBox9.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox9.EditDisplayBox.Text = "999.99"
        Me.HmiEditBox9.EditDisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox9.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox9.IOS = Nothing
        Me.HmiEditBox9.Location = New System.Drawing.Point(228, 49)
        Me.HmiEditBox9.Name = "HmiEditBox9"
        Me.HmiEditBox9.Size = New System.Drawing.Size(83, 22)
        Me.HmiEditBox9.TabIndex = 16
        Me.HmiEditBox9.TagNameToRead = "T.Signal.ChillerTemp.Control.HighSetpoint"
        Me.HmiEditBox9.TagNameToWrite = "T.Signal.ChillerTemp.Control.HighSetpoint"
        '
        '
        '
        Me.HmiEditBox9.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox9.WriteButton.ImageIndex = 1
        Me.HmiEditBox9.WriteButton.Location = New System.Drawing.Point(39, 0)
        Me.HmiEditBox9.WriteButton.Margin = New System.Windows.Forms.Padding(0)
        Me.HmiEditBox9.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox9.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox9.WriteButton.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(69, 49)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(138, 22)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "High Alarm Setpoint:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Screen_Temperature_Setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(537, 360)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.HmiTimeLabel1)
        Me.Controls.Add(Me.HmiMultiStateLabel1)
        Me.Controls.Add(Me.ScreenTitle)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.MinimumSize = New System.Drawing.Size(537, 360)
        Me.Name = "Screen_Temperature_Setup"
        Me.Size = New System.Drawing.Size(647, 736)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents HmiEditBox3 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents HmiEditBox4 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents HmiEditBox7 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents HmiEditBox8 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents HmiFlashControl1 As Privelin.Realview.HMIControls.HMIFlashControl
    Friend WithEvents ScreenTitle As System.Windows.Forms.Label
    Friend WithEvents HmiMultiStateLabel1 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents HmiTimeLabel1 As Privelin.Realview.HMIControls.HMITimeLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents HmiEditBox2 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents HmiEditBox6 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents HmiEditBox1 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents HmiEditBox5 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents HmiEditBox9 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents Label9 As System.Windows.Forms.Label

End Class
