Partial Public Class MainForm
  Inherits System.Windows.Forms.Form

  'Form overrides dispose to clean up the component list.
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

  Friend WithEvents RefreshDataTimer As System.Windows.Forms.Timer
  Friend WithEvents ScreenTabControl As System.Windows.Forms.TabControl

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
    Me.RefreshDataTimer = New System.Windows.Forms.Timer(Me.components)
    Me.ScreenTabControl = New System.Windows.Forms.TabControl
    Me.SuspendLayout()
    '
    'RefreshDataTimer
    '
    Me.RefreshDataTimer.Enabled = True
    Me.RefreshDataTimer.Interval = 1000
    '
    'ScreenTabControl
    '
    Me.ScreenTabControl.Alignment = System.Windows.Forms.TabAlignment.Bottom
    Me.ScreenTabControl.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ScreenTabControl.Location = New System.Drawing.Point(0, 0)
    Me.ScreenTabControl.Multiline = True
    Me.ScreenTabControl.Name = "ScreenTabControl"
    Me.ScreenTabControl.SelectedIndex = 0
    Me.ScreenTabControl.Size = New System.Drawing.Size(440, 193)
    Me.ScreenTabControl.TabIndex = 0
    '
    'MainForm
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.ClientSize = New System.Drawing.Size(440, 193)
    Me.Controls.Add(Me.ScreenTabControl)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.KeyPreview = True
    Me.Name = "MainForm"
    Me.Text = "PriveLin  CT1 RealView"
    Me.ResumeLayout(False)

  End Sub

End Class
