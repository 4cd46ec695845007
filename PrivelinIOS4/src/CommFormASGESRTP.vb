''' <summary>
''' Builds its components on construction; its own Complete handler is empty.
''' </summary>
Friend Class CommFormASGESRTP
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub TheDeviceDriver_Complete(ByVal sender As System.Object, ByVal e As AxASGESRTPLib._DAsgesrtpEvents_CompleteEvent)

    End Sub
End Class
