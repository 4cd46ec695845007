Partial Class CommFormASABTCP
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents TheDeviceDriver As AxRalraNix.AxAsabtcp

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CommFormASABTCP))
        Me.TheDeviceDriver = New AxRalraNix.AxAsabtcp
        CType(Me.TheDeviceDriver, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TheDeviceDriver
        '
        Me.TheDeviceDriver.Enabled = True
        Me.TheDeviceDriver.Location = New System.Drawing.Point(0, 0)
        Me.TheDeviceDriver.Name = "TheDeviceDriver"
        Me.TheDeviceDriver.OcxState = CType(resources.GetObject("TheDeviceDriver.OcxState"), System.Windows.Forms.AxHost.State)
        Me.TheDeviceDriver.Size = New System.Drawing.Size(57, 47)
        Me.TheDeviceDriver.TabIndex = 0
        '
        'CommFormASABTCP
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(304, 102)
        Me.Controls.Add(Me.TheDeviceDriver)
        Me.MaximizeBox = False
        Me.Name = "CommFormASABTCP"
        Me.ShowInTaskbar = False
        Me.Text = "Privelin.IOS4.CommFormASABTCP"
        CType(Me.TheDeviceDriver, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
