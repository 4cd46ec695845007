<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CommFormASMBTCP
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CommFormASMBTCP))
        Me.TheDeviceDriver = New AxASMBTCPLib.AxASMBTCP
        CType(Me.TheDeviceDriver, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TheDeviceDriver
        '
        Me.TheDeviceDriver.Location = New System.Drawing.Point(8, 7)
        Me.TheDeviceDriver.Name = "TheDeviceDriver"
        Me.TheDeviceDriver.OcxState = CType(resources.GetObject("TheDeviceDriver.OcxState"), System.Windows.Forms.AxHost.State)
        Me.TheDeviceDriver.Size = New System.Drawing.Size(50, 38)
        Me.TheDeviceDriver.TabIndex = 0
        '
        'CommFormASMBTCP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(370, 161)
        Me.Controls.Add(Me.TheDeviceDriver)
        Me.Name = "CommFormASMBTCP"
        Me.Text = "CommDriverMBTCP"
        CType(Me.TheDeviceDriver, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TheDeviceDriver As AxASMBTCPLib.AxASMBTCP
End Class
