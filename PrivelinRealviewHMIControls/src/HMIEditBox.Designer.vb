Partial Class HMIEditBox
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtEditBox As System.Windows.Forms.TextBox
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents lblShortDisplayBox As System.Windows.Forms.Label
    Friend WithEvents imgHMIEditBoxIcons As System.Windows.Forms.ImageList
    Friend WithEvents cmdWrite As System.Windows.Forms.Button
    Friend WithEvents pnlDisplayWEditButton As System.Windows.Forms.Panel
    Friend WithEvents pnlEdit As System.Windows.Forms.Panel
    Friend WithEvents pnlDisplay As System.Windows.Forms.Panel
    Friend WithEvents lblDisplayBox As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HMIEditBox))
        Me.txtEditBox = New System.Windows.Forms.TextBox
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.imgHMIEditBoxIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.cmdWrite = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.lblShortDisplayBox = New System.Windows.Forms.Label
        Me.pnlDisplayWEditButton = New System.Windows.Forms.Panel
        Me.pnlEdit = New System.Windows.Forms.Panel
        Me.pnlDisplay = New System.Windows.Forms.Panel
        Me.lblDisplayBox = New System.Windows.Forms.Label
        Me.pnlDisplayWEditButton.SuspendLayout()
        Me.pnlEdit.SuspendLayout()
        Me.pnlDisplay.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtEditBox
        '
        Me.txtEditBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtEditBox.Location = New System.Drawing.Point(8, 6)
        Me.txtEditBox.Margin = New System.Windows.Forms.Padding(0)
        Me.txtEditBox.Name = "txtEditBox"
        Me.txtEditBox.Size = New System.Drawing.Size(100, 20)
        Me.txtEditBox.TabIndex = 3
        Me.txtEditBox.Text = "EditBox"
        '
        'cmdEdit
        '
        Me.cmdEdit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdEdit.ImageIndex = 0
        Me.cmdEdit.ImageList = Me.imgHMIEditBoxIcons
        Me.cmdEdit.Location = New System.Drawing.Point(135, 3)
        Me.cmdEdit.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(52, 23)
        Me.cmdEdit.TabIndex = 2
        '
        'imgHMIEditBoxIcons
        '
        Me.imgHMIEditBoxIcons.ImageStream = CType(resources.GetObject("imgHMIEditBoxIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgHMIEditBoxIcons.TransparentColor = System.Drawing.Color.Magenta
        Me.imgHMIEditBoxIcons.Images.SetKeyName(0, "")
        Me.imgHMIEditBoxIcons.Images.SetKeyName(1, "")
        Me.imgHMIEditBoxIcons.Images.SetKeyName(2, "")
        '
        'cmdWrite
        '
        Me.cmdWrite.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdWrite.ImageIndex = 1
        Me.cmdWrite.ImageList = Me.imgHMIEditBoxIcons
        Me.cmdWrite.Location = New System.Drawing.Point(127, 3)
        Me.cmdWrite.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdWrite.Name = "cmdWrite"
        Me.cmdWrite.Size = New System.Drawing.Size(45, 23)
        Me.cmdWrite.TabIndex = 3
        '
        'cmdCancel
        '
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCancel.ImageIndex = 2
        Me.cmdCancel.ImageList = Me.imgHMIEditBoxIcons
        Me.cmdCancel.Location = New System.Drawing.Point(172, 3)
        Me.cmdCancel.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(41, 23)
        Me.cmdCancel.TabIndex = 4
        '
        'lblShortDisplayBox
        '
        Me.lblShortDisplayBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblShortDisplayBox.Location = New System.Drawing.Point(8, 0)
        Me.lblShortDisplayBox.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShortDisplayBox.Name = "lblShortDisplayBox"
        Me.lblShortDisplayBox.Size = New System.Drawing.Size(92, 23)
        Me.lblShortDisplayBox.TabIndex = 1
        Me.lblShortDisplayBox.Text = "999.99"
        Me.lblShortDisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlDisplayWEditButton
        '
        Me.pnlDisplayWEditButton.Controls.Add(Me.lblShortDisplayBox)
        Me.pnlDisplayWEditButton.Controls.Add(Me.cmdEdit)
        Me.pnlDisplayWEditButton.Location = New System.Drawing.Point(17, 40)
        Me.pnlDisplayWEditButton.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlDisplayWEditButton.Name = "pnlDisplayWEditButton"
        Me.pnlDisplayWEditButton.Size = New System.Drawing.Size(187, 28)
        Me.pnlDisplayWEditButton.TabIndex = 5
        '
        'pnlEdit
        '
        Me.pnlEdit.Controls.Add(Me.txtEditBox)
        Me.pnlEdit.Controls.Add(Me.cmdWrite)
        Me.pnlEdit.Controls.Add(Me.cmdCancel)
        Me.pnlEdit.Location = New System.Drawing.Point(9, 89)
        Me.pnlEdit.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlEdit.Name = "pnlEdit"
        Me.pnlEdit.Size = New System.Drawing.Size(213, 32)
        Me.pnlEdit.TabIndex = 6
        '
        'pnlDisplay
        '
        Me.pnlDisplay.Controls.Add(Me.lblDisplayBox)
        Me.pnlDisplay.Location = New System.Drawing.Point(6, 3)
        Me.pnlDisplay.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlDisplay.Name = "pnlDisplay"
        Me.pnlDisplay.Size = New System.Drawing.Size(199, 29)
        Me.pnlDisplay.TabIndex = 7
        '
        'lblDisplayBox
        '
        Me.lblDisplayBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblDisplayBox.Location = New System.Drawing.Point(32, 0)
        Me.lblDisplayBox.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDisplayBox.Name = "lblDisplayBox"
        Me.lblDisplayBox.Size = New System.Drawing.Size(111, 19)
        Me.lblDisplayBox.TabIndex = 2
        Me.lblDisplayBox.Text = "999.99"
        Me.lblDisplayBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HMIEditBox
        '
        Me.Controls.Add(Me.pnlDisplay)
        Me.Controls.Add(Me.pnlEdit)
        Me.Controls.Add(Me.pnlDisplayWEditButton)
        Me.Name = "HMIEditBox"
        Me.Size = New System.Drawing.Size(250, 150)
        Me.pnlDisplayWEditButton.ResumeLayout(False)
        Me.pnlEdit.ResumeLayout(False)
        Me.pnlEdit.PerformLayout()
        Me.pnlDisplay.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
