<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Screen_Setup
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
    Friend WithEvents ScreenTitle As System.Windows.Forms.Label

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
        Me.ScreenTitle = New System.Windows.Forms.Label
        Me.HmiFlashControl1 = New Privelin.Realview.HMIControls.HMIFlashControl(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.HmiEditBox16 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.HmiEditBox15 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.HmiEditBox14 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.HmiEditBox13 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.HmiLatchButton3 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.HmiEditBox10 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.HmiEditBox6 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.HmiEditBox5 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.HmiEditBox4 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.HmiEditBox3 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.HmiLatchButton2 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.HmiEditBox2 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.HmiEditBox1 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.HmiEditBox9 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.HmiEditBox11 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.HmiEditBox12 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.HmiLatchButton1 = New Privelin.Realview.HMIControls.HMILatchButton
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.HmiEditBox7 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.HmiEditBox8 = New Privelin.Realview.HMIControls.HMIEditBox
        Me.HmiTimeLabel1 = New Privelin.Realview.HMIControls.HMITimeLabel
        Me.HmiMultiStateLabel1 = New Privelin.Realview.HMIControls.HMIMultiStateLabel
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ScreenTitle
        '
        Me.ScreenTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScreenTitle.Location = New System.Drawing.Point(0, 0)
        Me.ScreenTitle.Name = "ScreenTitle"
        Me.ScreenTitle.Size = New System.Drawing.Size(228, 28)
        Me.ScreenTitle.TabIndex = 55
        Me.ScreenTitle.Text = "Setup - Unit 1 "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.HmiEditBox16)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.HmiEditBox15)
        Me.GroupBox1.Controls.Add(Me.HmiEditBox14)
        Me.GroupBox1.Controls.Add(Me.HmiEditBox13)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.HmiLatchButton3)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.HmiEditBox10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.HmiEditBox6)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.HmiEditBox5)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.HmiEditBox4)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.HmiEditBox3)
        Me.GroupBox1.Controls.Add(Me.HmiLatchButton2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.HmiEditBox2)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.HmiEditBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 44)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(706, 272)
        Me.GroupBox1.TabIndex = 171
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Stack"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(352, 92)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(92, 24)
        Me.Label21.TabIndex = 90
        Me.Label21.Text = "NOx/H-CO/H:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiEditBox16
        '
        Me.HmiEditBox16.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox16.CancelButton.ImageIndex = 2
        Me.HmiEditBox16.CancelButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox16.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox16.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox16.CancelButton.TabIndex = 4
        Me.HmiEditBox16.CancelButton.Visible = False
        Me.HmiEditBox16.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox16.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox16.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox16.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox16.DisplayBox.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox16.DisplayBox.TabIndex = 1
        Me.HmiEditBox16.DisplayBox.Text = "9999"
        Me.HmiEditBox16.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox16.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox16.EditBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox16.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox16.EditBox.Name = "txtEditBox"
        Me.HmiEditBox16.EditBox.Size = New System.Drawing.Size(40, 22)
        Me.HmiEditBox16.EditBox.TabIndex = 3
        Me.HmiEditBox16.EditBox.Text = "EditBox"
        Me.HmiEditBox16.EditBox.Visible = False
        Me.HmiEditBox16.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox16.EditButton.ImageIndex = 0
        Me.HmiEditBox16.EditButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox16.EditButton.Name = "cmdEdit"
        Me.HmiEditBox16.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox16.EditButton.TabIndex = 2
        Me.HmiEditBox16.EditButton.Visible = False
        Me.HmiEditBox16.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox16.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox16.EditDisplayBox.Size = New System.Drawing.Size(62, 22)
        Me.HmiEditBox16.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox16.IOS = Nothing
        Me.HmiEditBox16.Location = New System.Drawing.Point(517, 92)
        Me.HmiEditBox16.Name = "HmiEditBox16"
        Me.HmiEditBox16.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox16.TabIndex = 89
        Me.HmiEditBox16.TagNameToRead = "T.Stack.NOx/H.Control.CalPurgeSeconds"
        Me.HmiEditBox16.TagNameToWrite = "T.Stack.NOx/H.Control.CalPurgeSeconds"
        Me.HmiEditBox16.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox16.WriteButton.ImageIndex = 1
        Me.HmiEditBox16.WriteButton.Location = New System.Drawing.Point(40, 0)
        Me.HmiEditBox16.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox16.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox16.WriteButton.TabIndex = 3
        Me.HmiEditBox16.WriteButton.Visible = False
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(352, 236)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(92, 24)
        Me.Label20.TabIndex = 88
        Me.Label20.Text = "High Zero:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Visible = False
        '
        'HmiEditBox15
        '
        Me.HmiEditBox15.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox15.CancelButton.ImageIndex = 2
        Me.HmiEditBox15.CancelButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox15.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox15.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox15.CancelButton.TabIndex = 4
        Me.HmiEditBox15.CancelButton.Visible = False
        Me.HmiEditBox15.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox15.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox15.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox15.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox15.DisplayBox.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox15.DisplayBox.TabIndex = 1
        Me.HmiEditBox15.DisplayBox.Text = "9999"
        Me.HmiEditBox15.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox15.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox15.EditBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox15.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox15.EditBox.Name = "txtEditBox"
        Me.HmiEditBox15.EditBox.Size = New System.Drawing.Size(40, 22)
        Me.HmiEditBox15.EditBox.TabIndex = 3
        Me.HmiEditBox15.EditBox.Text = "EditBox"
        Me.HmiEditBox15.EditBox.Visible = False
        Me.HmiEditBox15.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox15.EditButton.ImageIndex = 0
        Me.HmiEditBox15.EditButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox15.EditButton.Name = "cmdEdit"
        Me.HmiEditBox15.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox15.EditButton.TabIndex = 2
        Me.HmiEditBox15.EditButton.Visible = False
        Me.HmiEditBox15.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox15.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox15.EditDisplayBox.Size = New System.Drawing.Size(62, 22)
        Me.HmiEditBox15.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox15.IOS = Nothing
        Me.HmiEditBox15.Location = New System.Drawing.Point(517, 236)
        Me.HmiEditBox15.Name = "HmiEditBox15"
        Me.HmiEditBox15.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox15.TabIndex = 87
        Me.HmiEditBox15.TagNameToRead = "T.Stack.Control.CalPurgeSeconds.HighZero"
        Me.HmiEditBox15.TagNameToWrite = "T.Stack.Control.CalPurgeSeconds.HighZero"
        Me.HmiEditBox15.Visible = False
        Me.HmiEditBox15.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox15.WriteButton.ImageIndex = 1
        Me.HmiEditBox15.WriteButton.Location = New System.Drawing.Point(40, 0)
        Me.HmiEditBox15.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox15.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox15.WriteButton.TabIndex = 3
        Me.HmiEditBox15.WriteButton.Visible = False
        '
        'HmiEditBox14
        '
        Me.HmiEditBox14.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox14.CancelButton.ImageIndex = 2
        Me.HmiEditBox14.CancelButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox14.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox14.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox14.CancelButton.TabIndex = 4
        Me.HmiEditBox14.CancelButton.Visible = False
        Me.HmiEditBox14.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox14.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox14.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox14.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox14.DisplayBox.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox14.DisplayBox.TabIndex = 1
        Me.HmiEditBox14.DisplayBox.Text = "9999"
        Me.HmiEditBox14.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox14.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox14.EditBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox14.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox14.EditBox.Name = "txtEditBox"
        Me.HmiEditBox14.EditBox.Size = New System.Drawing.Size(40, 22)
        Me.HmiEditBox14.EditBox.TabIndex = 3
        Me.HmiEditBox14.EditBox.Text = "EditBox"
        Me.HmiEditBox14.EditBox.Visible = False
        Me.HmiEditBox14.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox14.EditButton.ImageIndex = 0
        Me.HmiEditBox14.EditButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox14.EditButton.Name = "cmdEdit"
        Me.HmiEditBox14.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox14.EditButton.TabIndex = 2
        Me.HmiEditBox14.EditButton.Visible = False
        Me.HmiEditBox14.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox14.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox14.EditDisplayBox.Size = New System.Drawing.Size(62, 22)
        Me.HmiEditBox14.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox14.IOS = Nothing
        Me.HmiEditBox14.Location = New System.Drawing.Point(517, 164)
        Me.HmiEditBox14.Name = "HmiEditBox14"
        Me.HmiEditBox14.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox14.TabIndex = 86
        Me.HmiEditBox14.TagNameToRead = "T.Stack.CO/H.Control.CalPurgeSeconds"
        Me.HmiEditBox14.TagNameToWrite = "T.Stack.CO/H.Control.CalPurgeSeconds"
        Me.HmiEditBox14.Visible = False
        Me.HmiEditBox14.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox14.WriteButton.ImageIndex = 1
        Me.HmiEditBox14.WriteButton.Location = New System.Drawing.Point(40, 0)
        Me.HmiEditBox14.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox14.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox14.WriteButton.TabIndex = 3
        Me.HmiEditBox14.WriteButton.Visible = False
        '
        'HmiEditBox13
        '
        Me.HmiEditBox13.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox13.CancelButton.ImageIndex = 2
        Me.HmiEditBox13.CancelButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox13.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox13.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox13.CancelButton.TabIndex = 4
        Me.HmiEditBox13.CancelButton.Visible = False
        Me.HmiEditBox13.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox13.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox13.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox13.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox13.DisplayBox.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox13.DisplayBox.TabIndex = 1
        Me.HmiEditBox13.DisplayBox.Text = "9999"
        Me.HmiEditBox13.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox13.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox13.EditBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox13.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox13.EditBox.Name = "txtEditBox"
        Me.HmiEditBox13.EditBox.Size = New System.Drawing.Size(40, 22)
        Me.HmiEditBox13.EditBox.TabIndex = 3
        Me.HmiEditBox13.EditBox.Text = "EditBox"
        Me.HmiEditBox13.EditBox.Visible = False
        Me.HmiEditBox13.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox13.EditButton.ImageIndex = 0
        Me.HmiEditBox13.EditButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox13.EditButton.Name = "cmdEdit"
        Me.HmiEditBox13.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox13.EditButton.TabIndex = 2
        Me.HmiEditBox13.EditButton.Visible = False
        Me.HmiEditBox13.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox13.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox13.EditDisplayBox.Size = New System.Drawing.Size(62, 22)
        Me.HmiEditBox13.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox13.IOS = Nothing
        Me.HmiEditBox13.Location = New System.Drawing.Point(517, 140)
        Me.HmiEditBox13.Name = "HmiEditBox13"
        Me.HmiEditBox13.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox13.TabIndex = 85
        Me.HmiEditBox13.TagNameToRead = "T.Stack.CO/L.Control.CalPurgeSeconds"
        Me.HmiEditBox13.TagNameToWrite = "T.Stack.CO/L.Control.CalPurgeSeconds"
        Me.HmiEditBox13.Visible = False
        Me.HmiEditBox13.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox13.WriteButton.ImageIndex = 1
        Me.HmiEditBox13.WriteButton.Location = New System.Drawing.Point(40, 0)
        Me.HmiEditBox13.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox13.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox13.WriteButton.TabIndex = 3
        Me.HmiEditBox13.WriteButton.Visible = False
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(352, 164)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(92, 24)
        Me.Label19.TabIndex = 84
        Me.Label19.Text = "CO/H:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Visible = False
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(352, 140)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(92, 24)
        Me.Label18.TabIndex = 83
        Me.Label18.Text = "CO/L:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Visible = False
        '
        'HmiLatchButton3
        '
        Me.HmiLatchButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.HmiLatchButton3.Enabled = False
        Me.HmiLatchButton3.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLatchButton3.IOS = Nothing
        Me.HmiLatchButton3.IsCheckedOnReadTrue = True
        Me.HmiLatchButton3.Location = New System.Drawing.Point(240, 128)
        Me.HmiLatchButton3.Name = "HmiLatchButton3"
        Me.HmiLatchButton3.Size = New System.Drawing.Size(96, 24)
        Me.HmiLatchButton3.TabIndex = 82
        Me.HmiLatchButton3.TagNameToRead = "T.Stack.Control.HighAutoCalEnable"
        Me.HmiLatchButton3.TagNameToWrite = "T.Stack.Control.HighAutoCalEnable"
        Me.HmiLatchButton3.Text = "**Disabled**"
        Me.HmiLatchButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HmiLatchButton3.TextForFalseValue = "**Disabled**"
        Me.HmiLatchButton3.TextForTrueValue = "Enabled"
        Me.HmiLatchButton3.ValueToWriteOnUncheck = "1"
        Me.HmiLatchButton3.Visible = False
        '
        'Label17
        '
        Me.Label17.Enabled = False
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(8, 128)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(228, 24)
        Me.Label17.TabIndex = 81
        Me.Label17.Text = "Daily auto high cal enabled/disabled:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Visible = False
        '
        'Label5
        '
        Me.Label5.Enabled = False
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(352, 188)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 24)
        Me.Label5.TabIndex = 80
        Me.Label5.Text = "NH3/NOx:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Visible = False
        '
        'HmiEditBox10
        '
        Me.HmiEditBox10.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox10.CancelButton.ImageIndex = 2
        Me.HmiEditBox10.CancelButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox10.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox10.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox10.CancelButton.TabIndex = 4
        Me.HmiEditBox10.CancelButton.Visible = False
        Me.HmiEditBox10.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox10.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox10.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox10.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox10.DisplayBox.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox10.DisplayBox.TabIndex = 1
        Me.HmiEditBox10.DisplayBox.Text = "9999"
        Me.HmiEditBox10.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox10.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox10.EditBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox10.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox10.EditBox.Name = "txtEditBox"
        Me.HmiEditBox10.EditBox.Size = New System.Drawing.Size(40, 22)
        Me.HmiEditBox10.EditBox.TabIndex = 3
        Me.HmiEditBox10.EditBox.Text = "EditBox"
        Me.HmiEditBox10.EditBox.Visible = False
        Me.HmiEditBox10.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox10.EditButton.ImageIndex = 0
        Me.HmiEditBox10.EditButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox10.EditButton.Name = "cmdEdit"
        Me.HmiEditBox10.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox10.EditButton.TabIndex = 2
        Me.HmiEditBox10.EditButton.Visible = False
        Me.HmiEditBox10.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox10.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox10.EditDisplayBox.Size = New System.Drawing.Size(62, 22)
        Me.HmiEditBox10.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox10.Enabled = False
        Me.HmiEditBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox10.IOS = Nothing
        Me.HmiEditBox10.Location = New System.Drawing.Point(517, 188)
        Me.HmiEditBox10.Name = "HmiEditBox10"
        Me.HmiEditBox10.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox10.TabIndex = 79
        Me.HmiEditBox10.TagNameToRead = "T.Stack.NH3.Control.CalPurgeSeconds"
        Me.HmiEditBox10.TagNameToWrite = "T.Stack.NH3.Control.CalPurgeSeconds"
        Me.HmiEditBox10.Visible = False
        Me.HmiEditBox10.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox10.WriteButton.ImageIndex = 1
        Me.HmiEditBox10.WriteButton.Location = New System.Drawing.Point(40, 0)
        Me.HmiEditBox10.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox10.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox10.WriteButton.TabIndex = 3
        Me.HmiEditBox10.WriteButton.Visible = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(352, 116)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 24)
        Me.Label9.TabIndex = 78
        Me.Label9.Text = "End of cal:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiEditBox6
        '
        Me.HmiEditBox6.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox6.CancelButton.ImageIndex = 2
        Me.HmiEditBox6.CancelButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox6.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox6.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox6.CancelButton.TabIndex = 4
        Me.HmiEditBox6.CancelButton.Visible = False
        Me.HmiEditBox6.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox6.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox6.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox6.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox6.DisplayBox.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox6.DisplayBox.TabIndex = 1
        Me.HmiEditBox6.DisplayBox.Text = "9999"
        Me.HmiEditBox6.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox6.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox6.EditBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox6.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox6.EditBox.Name = "txtEditBox"
        Me.HmiEditBox6.EditBox.Size = New System.Drawing.Size(40, 22)
        Me.HmiEditBox6.EditBox.TabIndex = 3
        Me.HmiEditBox6.EditBox.Text = "EditBox"
        Me.HmiEditBox6.EditBox.Visible = False
        Me.HmiEditBox6.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox6.EditButton.ImageIndex = 0
        Me.HmiEditBox6.EditButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox6.EditButton.Name = "cmdEdit"
        Me.HmiEditBox6.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox6.EditButton.TabIndex = 2
        Me.HmiEditBox6.EditButton.Visible = False
        Me.HmiEditBox6.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox6.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox6.EditDisplayBox.Size = New System.Drawing.Size(62, 22)
        Me.HmiEditBox6.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox6.IOS = Nothing
        Me.HmiEditBox6.Location = New System.Drawing.Point(517, 116)
        Me.HmiEditBox6.Name = "HmiEditBox6"
        Me.HmiEditBox6.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox6.TabIndex = 77
        Me.HmiEditBox6.TagNameToRead = "T.Stack.Control.CalPurgeSeconds.EndOfCal"
        Me.HmiEditBox6.TagNameToWrite = "T.Stack.Control.CalPurgeSeconds.EndOfCal"
        Me.HmiEditBox6.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox6.WriteButton.ImageIndex = 1
        Me.HmiEditBox6.WriteButton.Location = New System.Drawing.Point(40, 0)
        Me.HmiEditBox6.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox6.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox6.WriteButton.TabIndex = 3
        Me.HmiEditBox6.WriteButton.Visible = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(352, 212)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(92, 24)
        Me.Label8.TabIndex = 76
        Me.Label8.Text = "O2:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Visible = False
        '
        'HmiEditBox5
        '
        Me.HmiEditBox5.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox5.CancelButton.ImageIndex = 2
        Me.HmiEditBox5.CancelButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox5.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox5.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox5.CancelButton.TabIndex = 4
        Me.HmiEditBox5.CancelButton.Visible = False
        Me.HmiEditBox5.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox5.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox5.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox5.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox5.DisplayBox.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox5.DisplayBox.TabIndex = 1
        Me.HmiEditBox5.DisplayBox.Text = "9999"
        Me.HmiEditBox5.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox5.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox5.EditBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox5.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox5.EditBox.Name = "txtEditBox"
        Me.HmiEditBox5.EditBox.Size = New System.Drawing.Size(40, 22)
        Me.HmiEditBox5.EditBox.TabIndex = 3
        Me.HmiEditBox5.EditBox.Text = "EditBox"
        Me.HmiEditBox5.EditBox.Visible = False
        Me.HmiEditBox5.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox5.EditButton.ImageIndex = 0
        Me.HmiEditBox5.EditButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox5.EditButton.Name = "cmdEdit"
        Me.HmiEditBox5.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox5.EditButton.TabIndex = 2
        Me.HmiEditBox5.EditButton.Visible = False
        Me.HmiEditBox5.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox5.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox5.EditDisplayBox.Size = New System.Drawing.Size(62, 22)
        Me.HmiEditBox5.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox5.IOS = Nothing
        Me.HmiEditBox5.Location = New System.Drawing.Point(517, 212)
        Me.HmiEditBox5.Name = "HmiEditBox5"
        Me.HmiEditBox5.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox5.TabIndex = 75
        Me.HmiEditBox5.TagNameToRead = "T.Stack.O2.Control.CalPurgeSeconds"
        Me.HmiEditBox5.TagNameToWrite = "T.Stack.O2.Control.CalPurgeSeconds"
        Me.HmiEditBox5.Visible = False
        Me.HmiEditBox5.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox5.WriteButton.ImageIndex = 1
        Me.HmiEditBox5.WriteButton.Location = New System.Drawing.Point(40, 0)
        Me.HmiEditBox5.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox5.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox5.WriteButton.TabIndex = 3
        Me.HmiEditBox5.WriteButton.Visible = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(352, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(159, 24)
        Me.Label7.TabIndex = 74
        Me.Label7.Text = "NOx/L-CO/L-O2 Zero:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiEditBox4
        '
        Me.HmiEditBox4.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox4.CancelButton.ImageIndex = 2
        Me.HmiEditBox4.CancelButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox4.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox4.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox4.CancelButton.TabIndex = 4
        Me.HmiEditBox4.CancelButton.Visible = False
        Me.HmiEditBox4.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox4.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox4.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox4.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox4.DisplayBox.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox4.DisplayBox.TabIndex = 1
        Me.HmiEditBox4.DisplayBox.Text = "9999"
        Me.HmiEditBox4.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox4.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox4.EditBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox4.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox4.EditBox.Name = "txtEditBox"
        Me.HmiEditBox4.EditBox.Size = New System.Drawing.Size(40, 22)
        Me.HmiEditBox4.EditBox.TabIndex = 3
        Me.HmiEditBox4.EditBox.Text = "EditBox"
        Me.HmiEditBox4.EditBox.Visible = False
        Me.HmiEditBox4.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox4.EditButton.ImageIndex = 0
        Me.HmiEditBox4.EditButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox4.EditButton.Name = "cmdEdit"
        Me.HmiEditBox4.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox4.EditButton.TabIndex = 2
        Me.HmiEditBox4.EditButton.Visible = False
        Me.HmiEditBox4.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox4.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox4.EditDisplayBox.Size = New System.Drawing.Size(62, 22)
        Me.HmiEditBox4.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox4.IOS = Nothing
        Me.HmiEditBox4.Location = New System.Drawing.Point(517, 68)
        Me.HmiEditBox4.Name = "HmiEditBox4"
        Me.HmiEditBox4.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox4.TabIndex = 73
        Me.HmiEditBox4.TagNameToRead = "T.Stack.NOx/L.Control.CalPurgeSeconds"
        Me.HmiEditBox4.TagNameToWrite = "T.Stack.NOx/L.Control.CalPurgeSeconds"
        Me.HmiEditBox4.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox4.WriteButton.ImageIndex = 1
        Me.HmiEditBox4.WriteButton.Location = New System.Drawing.Point(40, 0)
        Me.HmiEditBox4.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox4.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox4.WriteButton.TabIndex = 3
        Me.HmiEditBox4.WriteButton.Visible = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(352, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(180, 20)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Cal purge delays (seconds)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(352, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(159, 24)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "NOx-CO Zero-O2 Span"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiEditBox3
        '
        Me.HmiEditBox3.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox3.CancelButton.ImageIndex = 2
        Me.HmiEditBox3.CancelButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox3.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox3.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox3.CancelButton.TabIndex = 4
        Me.HmiEditBox3.CancelButton.Visible = False
        Me.HmiEditBox3.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox3.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox3.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox3.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox3.DisplayBox.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox3.DisplayBox.TabIndex = 1
        Me.HmiEditBox3.DisplayBox.Text = "9999"
        Me.HmiEditBox3.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox3.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox3.EditBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox3.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox3.EditBox.Name = "txtEditBox"
        Me.HmiEditBox3.EditBox.Size = New System.Drawing.Size(40, 22)
        Me.HmiEditBox3.EditBox.TabIndex = 3
        Me.HmiEditBox3.EditBox.Text = "EditBox"
        Me.HmiEditBox3.EditBox.Visible = False
        Me.HmiEditBox3.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox3.EditButton.ImageIndex = 0
        Me.HmiEditBox3.EditButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox3.EditButton.Name = "cmdEdit"
        Me.HmiEditBox3.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox3.EditButton.TabIndex = 2
        Me.HmiEditBox3.EditButton.Visible = False
        Me.HmiEditBox3.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox3.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox3.EditDisplayBox.Size = New System.Drawing.Size(62, 22)
        Me.HmiEditBox3.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox3.IOS = Nothing
        Me.HmiEditBox3.Location = New System.Drawing.Point(517, 44)
        Me.HmiEditBox3.Name = "HmiEditBox3"
        Me.HmiEditBox3.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox3.TabIndex = 41
        Me.HmiEditBox3.TagNameToRead = "T.Stack.Control.CalPurgeSeconds.LowZero"
        Me.HmiEditBox3.TagNameToWrite = "T.Stack.Control.CalPurgeSeconds.LowZero"
        Me.HmiEditBox3.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox3.WriteButton.ImageIndex = 1
        Me.HmiEditBox3.WriteButton.Location = New System.Drawing.Point(40, 0)
        Me.HmiEditBox3.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox3.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox3.WriteButton.TabIndex = 3
        Me.HmiEditBox3.WriteButton.Visible = False
        '
        'HmiLatchButton2
        '
        Me.HmiLatchButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.HmiLatchButton2.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLatchButton2.IOS = Nothing
        Me.HmiLatchButton2.IsCheckedOnReadTrue = True
        Me.HmiLatchButton2.Location = New System.Drawing.Point(240, 100)
        Me.HmiLatchButton2.Name = "HmiLatchButton2"
        Me.HmiLatchButton2.Size = New System.Drawing.Size(96, 24)
        Me.HmiLatchButton2.TabIndex = 40
        Me.HmiLatchButton2.TagNameToRead = "T.Stack.Status.AutoCalEnable"
        Me.HmiLatchButton2.TagNameToWrite = "T.Stack.Control.AutoCalEnable"
        Me.HmiLatchButton2.Text = "**Disabled**"
        Me.HmiLatchButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HmiLatchButton2.TextForFalseValue = "**Disabled**"
        Me.HmiLatchButton2.TextForTrueValue = "Enabled"
        Me.HmiLatchButton2.ValueToWriteOnUncheck = "1"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(228, 24)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "Daily auto cal enabled/disabled:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(228, 24)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Daily auto cal start time (HHMM):"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiEditBox2
        '
        Me.HmiEditBox2.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox2.CancelButton.ImageIndex = 2
        Me.HmiEditBox2.CancelButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox2.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox2.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox2.CancelButton.TabIndex = 4
        Me.HmiEditBox2.CancelButton.Visible = False
        Me.HmiEditBox2.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox2.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox2.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox2.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox2.DisplayBox.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox2.DisplayBox.TabIndex = 1
        Me.HmiEditBox2.DisplayBox.Text = "9999"
        Me.HmiEditBox2.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox2.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox2.EditBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox2.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox2.EditBox.Name = "txtEditBox"
        Me.HmiEditBox2.EditBox.Size = New System.Drawing.Size(40, 22)
        Me.HmiEditBox2.EditBox.TabIndex = 3
        Me.HmiEditBox2.EditBox.Text = "EditBox"
        Me.HmiEditBox2.EditBox.Visible = False
        Me.HmiEditBox2.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox2.EditButton.ImageIndex = 0
        Me.HmiEditBox2.EditButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox2.EditButton.Name = "cmdEdit"
        Me.HmiEditBox2.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox2.EditButton.TabIndex = 2
        Me.HmiEditBox2.EditButton.Visible = False
        Me.HmiEditBox2.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox2.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox2.EditDisplayBox.Size = New System.Drawing.Size(62, 22)
        Me.HmiEditBox2.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox2.IOS = Nothing
        Me.HmiEditBox2.Location = New System.Drawing.Point(242, 72)
        Me.HmiEditBox2.Name = "HmiEditBox2"
        Me.HmiEditBox2.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox2.TabIndex = 36
        Me.HmiEditBox2.TagNameToRead = "T.Stack.Control.CalHHMM"
        Me.HmiEditBox2.TagNameToWrite = "T.Stack.Control.CalHHMM"
        Me.HmiEditBox2.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox2.WriteButton.ImageIndex = 1
        Me.HmiEditBox2.WriteButton.Location = New System.Drawing.Point(40, 0)
        Me.HmiEditBox2.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox2.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox2.WriteButton.TabIndex = 3
        Me.HmiEditBox2.WriteButton.Visible = False
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 44)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(228, 24)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "Backflush interval (minutes):"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiEditBox1
        '
        Me.HmiEditBox1.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox1.CancelButton.ImageIndex = 2
        Me.HmiEditBox1.CancelButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox1.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox1.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox1.CancelButton.TabIndex = 4
        Me.HmiEditBox1.CancelButton.Visible = False
        Me.HmiEditBox1.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox1.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox1.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox1.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox1.DisplayBox.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox1.DisplayBox.TabIndex = 1
        Me.HmiEditBox1.DisplayBox.Text = "9999"
        Me.HmiEditBox1.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox1.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox1.EditBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox1.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox1.EditBox.Name = "txtEditBox"
        Me.HmiEditBox1.EditBox.Size = New System.Drawing.Size(40, 22)
        Me.HmiEditBox1.EditBox.TabIndex = 3
        Me.HmiEditBox1.EditBox.Text = "EditBox"
        Me.HmiEditBox1.EditBox.Visible = False
        Me.HmiEditBox1.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox1.EditButton.ImageIndex = 0
        Me.HmiEditBox1.EditButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox1.EditButton.Name = "cmdEdit"
        Me.HmiEditBox1.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox1.EditButton.TabIndex = 2
        Me.HmiEditBox1.EditButton.Visible = False
        Me.HmiEditBox1.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox1.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox1.EditDisplayBox.Size = New System.Drawing.Size(62, 22)
        Me.HmiEditBox1.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox1.IOS = Nothing
        Me.HmiEditBox1.Location = New System.Drawing.Point(240, 44)
        Me.HmiEditBox1.Name = "HmiEditBox1"
        Me.HmiEditBox1.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox1.TabIndex = 34
        Me.HmiEditBox1.TagNameToRead = "T.Stack.Control.BackflushInterval"
        Me.HmiEditBox1.TagNameToWrite = "T.Stack.Control.BackflushInterval"
        Me.HmiEditBox1.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox1.WriteButton.ImageIndex = 1
        Me.HmiEditBox1.WriteButton.Location = New System.Drawing.Point(40, 0)
        Me.HmiEditBox1.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox1.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox1.WriteButton.TabIndex = 3
        Me.HmiEditBox1.WriteButton.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.HmiEditBox9)
        Me.GroupBox2.Controls.Add(Me.HmiEditBox11)
        Me.GroupBox2.Controls.Add(Me.HmiEditBox12)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.HmiLatchButton1)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.HmiEditBox7)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.HmiEditBox8)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 324)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(560, 132)
        Me.GroupBox2.TabIndex = 172
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "SCR Inlet"
        Me.GroupBox2.Visible = False
        '
        'HmiEditBox9
        '
        Me.HmiEditBox9.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox9.CancelButton.ImageIndex = 2
        Me.HmiEditBox9.CancelButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox9.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox9.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox9.CancelButton.TabIndex = 4
        Me.HmiEditBox9.CancelButton.Visible = False
        Me.HmiEditBox9.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox9.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox9.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox9.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox9.DisplayBox.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox9.DisplayBox.TabIndex = 1
        Me.HmiEditBox9.DisplayBox.Text = "9999"
        Me.HmiEditBox9.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox9.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox9.EditBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox9.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox9.EditBox.Name = "txtEditBox"
        Me.HmiEditBox9.EditBox.Size = New System.Drawing.Size(40, 22)
        Me.HmiEditBox9.EditBox.TabIndex = 3
        Me.HmiEditBox9.EditBox.Text = "EditBox"
        Me.HmiEditBox9.EditBox.Visible = False
        Me.HmiEditBox9.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox9.EditButton.ImageIndex = 0
        Me.HmiEditBox9.EditButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox9.EditButton.Name = "cmdEdit"
        Me.HmiEditBox9.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox9.EditButton.TabIndex = 2
        Me.HmiEditBox9.EditButton.Visible = False
        Me.HmiEditBox9.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox9.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox9.EditDisplayBox.Size = New System.Drawing.Size(62, 22)
        Me.HmiEditBox9.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox9.IOS = Nothing
        Me.HmiEditBox9.Location = New System.Drawing.Point(448, 92)
        Me.HmiEditBox9.Name = "HmiEditBox9"
        Me.HmiEditBox9.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox9.TabIndex = 93
        Me.HmiEditBox9.TagNameToRead = "T.SCRInlet.Control.CalPurgeSeconds.EndOfCal"
        Me.HmiEditBox9.TagNameToWrite = "T.SCRInlet.Control.CalPurgeSeconds.EndOfCal"
        Me.HmiEditBox9.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox9.WriteButton.ImageIndex = 1
        Me.HmiEditBox9.WriteButton.Location = New System.Drawing.Point(40, 0)
        Me.HmiEditBox9.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox9.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox9.WriteButton.TabIndex = 3
        Me.HmiEditBox9.WriteButton.Visible = False
        '
        'HmiEditBox11
        '
        Me.HmiEditBox11.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox11.CancelButton.ImageIndex = 2
        Me.HmiEditBox11.CancelButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox11.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox11.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox11.CancelButton.TabIndex = 4
        Me.HmiEditBox11.CancelButton.Visible = False
        Me.HmiEditBox11.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox11.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox11.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox11.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox11.DisplayBox.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox11.DisplayBox.TabIndex = 1
        Me.HmiEditBox11.DisplayBox.Text = "9999"
        Me.HmiEditBox11.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox11.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox11.EditBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox11.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox11.EditBox.Name = "txtEditBox"
        Me.HmiEditBox11.EditBox.Size = New System.Drawing.Size(40, 22)
        Me.HmiEditBox11.EditBox.TabIndex = 3
        Me.HmiEditBox11.EditBox.Text = "EditBox"
        Me.HmiEditBox11.EditBox.Visible = False
        Me.HmiEditBox11.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox11.EditButton.ImageIndex = 0
        Me.HmiEditBox11.EditButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox11.EditButton.Name = "cmdEdit"
        Me.HmiEditBox11.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox11.EditButton.TabIndex = 2
        Me.HmiEditBox11.EditButton.Visible = False
        Me.HmiEditBox11.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox11.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox11.EditDisplayBox.Size = New System.Drawing.Size(62, 22)
        Me.HmiEditBox11.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox11.IOS = Nothing
        Me.HmiEditBox11.Location = New System.Drawing.Point(448, 68)
        Me.HmiEditBox11.Name = "HmiEditBox11"
        Me.HmiEditBox11.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox11.TabIndex = 91
        Me.HmiEditBox11.TagNameToRead = "T.SCRInlet.NOx.Control.CalPurgeSeconds"
        Me.HmiEditBox11.TagNameToWrite = "T.SCRInlet.NOx.Control.CalPurgeSeconds"
        Me.HmiEditBox11.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox11.WriteButton.ImageIndex = 1
        Me.HmiEditBox11.WriteButton.Location = New System.Drawing.Point(40, 0)
        Me.HmiEditBox11.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox11.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox11.WriteButton.TabIndex = 3
        Me.HmiEditBox11.WriteButton.Visible = False
        '
        'HmiEditBox12
        '
        Me.HmiEditBox12.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox12.CancelButton.ImageIndex = 2
        Me.HmiEditBox12.CancelButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox12.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox12.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox12.CancelButton.TabIndex = 4
        Me.HmiEditBox12.CancelButton.Visible = False
        Me.HmiEditBox12.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox12.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox12.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox12.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox12.DisplayBox.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox12.DisplayBox.TabIndex = 1
        Me.HmiEditBox12.DisplayBox.Text = "9999"
        Me.HmiEditBox12.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox12.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox12.EditBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox12.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox12.EditBox.Name = "txtEditBox"
        Me.HmiEditBox12.EditBox.Size = New System.Drawing.Size(40, 22)
        Me.HmiEditBox12.EditBox.TabIndex = 3
        Me.HmiEditBox12.EditBox.Text = "EditBox"
        Me.HmiEditBox12.EditBox.Visible = False
        Me.HmiEditBox12.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox12.EditButton.ImageIndex = 0
        Me.HmiEditBox12.EditButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox12.EditButton.Name = "cmdEdit"
        Me.HmiEditBox12.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox12.EditButton.TabIndex = 2
        Me.HmiEditBox12.EditButton.Visible = False
        Me.HmiEditBox12.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox12.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox12.EditDisplayBox.Size = New System.Drawing.Size(62, 22)
        Me.HmiEditBox12.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox12.IOS = Nothing
        Me.HmiEditBox12.Location = New System.Drawing.Point(448, 44)
        Me.HmiEditBox12.Name = "HmiEditBox12"
        Me.HmiEditBox12.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox12.TabIndex = 90
        Me.HmiEditBox12.TagNameToRead = "T.SCRInlet.Control.CalPurgeSeconds.Zero"
        Me.HmiEditBox12.TagNameToWrite = "T.SCRInlet.Control.CalPurgeSeconds.Zero"
        Me.HmiEditBox12.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox12.WriteButton.ImageIndex = 1
        Me.HmiEditBox12.WriteButton.Location = New System.Drawing.Point(40, 0)
        Me.HmiEditBox12.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox12.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox12.WriteButton.TabIndex = 3
        Me.HmiEditBox12.WriteButton.Visible = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(352, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 24)
        Me.Label3.TabIndex = 89
        Me.Label3.Text = "End of cal:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(352, 68)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 24)
        Me.Label10.TabIndex = 87
        Me.Label10.Text = "NOx:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(352, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(180, 20)
        Me.Label11.TabIndex = 86
        Me.Label11.Text = "Cal purge delays (seconds)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(352, 44)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 24)
        Me.Label12.TabIndex = 85
        Me.Label12.Text = "Zero:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiLatchButton1
        '
        Me.HmiLatchButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.HmiLatchButton1.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiLatchButton1.IOS = Nothing
        Me.HmiLatchButton1.IsCheckedOnReadTrue = True
        Me.HmiLatchButton1.Location = New System.Drawing.Point(220, 92)
        Me.HmiLatchButton1.Name = "HmiLatchButton1"
        Me.HmiLatchButton1.Size = New System.Drawing.Size(96, 24)
        Me.HmiLatchButton1.TabIndex = 84
        Me.HmiLatchButton1.TagNameToRead = "T.SCRInlet.Control.AutoCalEnable"
        Me.HmiLatchButton1.TagNameToWrite = "T.SCRInlet.Control.AutoCalEnable"
        Me.HmiLatchButton1.Text = "**Disabled**"
        Me.HmiLatchButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HmiLatchButton1.TextForFalseValue = "**Disabled**"
        Me.HmiLatchButton1.TextForTrueValue = "Enabled"
        Me.HmiLatchButton1.ValueToWriteOnUncheck = "1"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 92)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(208, 24)
        Me.Label13.TabIndex = 83
        Me.Label13.Text = "Daily auto cal enabled/disabled:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 68)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(208, 24)
        Me.Label14.TabIndex = 82
        Me.Label14.Text = "Daily auto cal start time (HHMM):"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiEditBox7
        '
        Me.HmiEditBox7.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox7.CancelButton.ImageIndex = 2
        Me.HmiEditBox7.CancelButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox7.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox7.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox7.CancelButton.TabIndex = 4
        Me.HmiEditBox7.CancelButton.Visible = False
        Me.HmiEditBox7.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox7.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox7.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox7.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox7.DisplayBox.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox7.DisplayBox.TabIndex = 1
        Me.HmiEditBox7.DisplayBox.Text = "9999"
        Me.HmiEditBox7.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox7.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox7.EditBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox7.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox7.EditBox.Name = "txtEditBox"
        Me.HmiEditBox7.EditBox.Size = New System.Drawing.Size(40, 22)
        Me.HmiEditBox7.EditBox.TabIndex = 3
        Me.HmiEditBox7.EditBox.Text = "EditBox"
        Me.HmiEditBox7.EditBox.Visible = False
        Me.HmiEditBox7.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox7.EditButton.ImageIndex = 0
        Me.HmiEditBox7.EditButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox7.EditButton.Name = "cmdEdit"
        Me.HmiEditBox7.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox7.EditButton.TabIndex = 2
        Me.HmiEditBox7.EditButton.Visible = False
        Me.HmiEditBox7.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox7.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox7.EditDisplayBox.Size = New System.Drawing.Size(62, 22)
        Me.HmiEditBox7.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox7.IOS = Nothing
        Me.HmiEditBox7.Location = New System.Drawing.Point(220, 68)
        Me.HmiEditBox7.Name = "HmiEditBox7"
        Me.HmiEditBox7.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox7.TabIndex = 81
        Me.HmiEditBox7.TagNameToRead = "T.SCRInlet.Control.CalHHMM"
        Me.HmiEditBox7.TagNameToWrite = "T.SCRInlet.Control.CalHHMM"
        Me.HmiEditBox7.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox7.WriteButton.ImageIndex = 1
        Me.HmiEditBox7.WriteButton.Location = New System.Drawing.Point(40, 0)
        Me.HmiEditBox7.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox7.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox7.WriteButton.TabIndex = 3
        Me.HmiEditBox7.WriteButton.Visible = False
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 44)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(208, 24)
        Me.Label15.TabIndex = 80
        Me.Label15.Text = "Backflush interval (minutes):"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HmiEditBox8
        '
        Me.HmiEditBox8.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox8.CancelButton.ImageIndex = 2
        Me.HmiEditBox8.CancelButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox8.CancelButton.Name = "cmdCancel"
        Me.HmiEditBox8.CancelButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox8.CancelButton.TabIndex = 4
        Me.HmiEditBox8.CancelButton.Visible = False
        Me.HmiEditBox8.DisplayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox8.DisplayBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.HmiEditBox8.DisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox8.DisplayBox.Name = "lblDisplayBox"
        Me.HmiEditBox8.DisplayBox.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox8.DisplayBox.TabIndex = 1
        Me.HmiEditBox8.DisplayBox.Text = "9999"
        Me.HmiEditBox8.DisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HmiEditBox8.EditBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox8.EditBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox8.EditBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox8.EditBox.Name = "txtEditBox"
        Me.HmiEditBox8.EditBox.Size = New System.Drawing.Size(40, 22)
        Me.HmiEditBox8.EditBox.TabIndex = 3
        Me.HmiEditBox8.EditBox.Text = "EditBox"
        Me.HmiEditBox8.EditBox.Visible = False
        Me.HmiEditBox8.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox8.EditButton.ImageIndex = 0
        Me.HmiEditBox8.EditButton.Location = New System.Drawing.Point(62, 0)
        Me.HmiEditBox8.EditButton.Name = "cmdEdit"
        Me.HmiEditBox8.EditButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox8.EditButton.TabIndex = 2
        Me.HmiEditBox8.EditButton.Visible = False
        Me.HmiEditBox8.EditDisplayBox.Location = New System.Drawing.Point(0, 0)
        Me.HmiEditBox8.EditDisplayBox.Name = "lblShortDisplayBox"
        Me.HmiEditBox8.EditDisplayBox.Size = New System.Drawing.Size(62, 22)
        Me.HmiEditBox8.EditDisplayBox.TabIndex = 1
        Me.HmiEditBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiEditBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiEditBox8.IOS = Nothing
        Me.HmiEditBox8.Location = New System.Drawing.Point(220, 44)
        Me.HmiEditBox8.Name = "HmiEditBox8"
        Me.HmiEditBox8.Size = New System.Drawing.Size(84, 22)
        Me.HmiEditBox8.TabIndex = 79
        Me.HmiEditBox8.TagNameToRead = "T.SCRInlet.Control.BackflushInterval"
        Me.HmiEditBox8.TagNameToWrite = "T.SCRInlet.Control.BackflushInterval"
        Me.HmiEditBox8.WriteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HmiEditBox8.WriteButton.ImageIndex = 1
        Me.HmiEditBox8.WriteButton.Location = New System.Drawing.Point(40, 0)
        Me.HmiEditBox8.WriteButton.Name = "cmdWrite"
        Me.HmiEditBox8.WriteButton.Size = New System.Drawing.Size(22, 22)
        Me.HmiEditBox8.WriteButton.TabIndex = 3
        Me.HmiEditBox8.WriteButton.Visible = False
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
        HmiLabelStateDefinition1.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition1.ForeColor = System.Drawing.SystemColors.ControlText
        HmiLabelStateDefinition1.TagValue = "0"
        HmiLabelStateDefinition1.Text = ""
        HmiLabelStateDefinition2.BackColor = System.Drawing.SystemColors.Control
        HmiLabelStateDefinition2.Flash = True
        HmiLabelStateDefinition2.ForeColor = System.Drawing.Color.Red
        HmiLabelStateDefinition2.TagValue = "1"
        HmiLabelStateDefinition2.Text = "Alarm"
        Me.HmiMultiStateLabel1.States.Add(HmiLabelStateDefinition1)
        Me.HmiMultiStateLabel1.States.Add(HmiLabelStateDefinition2)
        Me.HmiMultiStateLabel1.TabIndex = 173
        Me.HmiMultiStateLabel1.TagNameToRead = "T.CEMS.Status.AnyAlarmOn"
        Me.HmiMultiStateLabel1.Text = "Alarm"
        '
        'Screen_Setup
        '
        Me.Controls.Add(Me.HmiTimeLabel1)
        Me.Controls.Add(Me.HmiMultiStateLabel1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ScreenTitle)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Screen_Setup"
        Me.Size = New System.Drawing.Size(748, 520)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HmiFlashControl1 As Privelin.Realview.HMIControls.HMIFlashControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents HmiTimeLabel1 As Privelin.Realview.HMIControls.HMITimeLabel
    Friend WithEvents HmiMultiStateLabel1 As Privelin.Realview.HMIControls.HMIMultiStateLabel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents HmiEditBox1 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HmiEditBox2 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HmiLatchButton2 As Privelin.Realview.HMIControls.HMILatchButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents HmiEditBox3 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents HmiEditBox4 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents HmiEditBox5 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents HmiEditBox6 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents HmiLatchButton1 As Privelin.Realview.HMIControls.HMILatchButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents HmiEditBox7 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents HmiEditBox8 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents HmiEditBox9 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents HmiEditBox11 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents HmiEditBox12 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents HmiEditBox10 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents HmiLatchButton3 As Privelin.Realview.HMIControls.HMILatchButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents HmiEditBox13 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents HmiEditBox14 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents HmiEditBox15 As Privelin.Realview.HMIControls.HMIEditBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents HmiEditBox16 As Privelin.Realview.HMIControls.HMIEditBox
End Class
