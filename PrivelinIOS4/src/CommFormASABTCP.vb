''' <summary>
''' Hidden form; its designer part creates TheDeviceDriver, the ASABTCP control the driver uses.
''' </summary>
Friend Class CommFormASABTCP
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
