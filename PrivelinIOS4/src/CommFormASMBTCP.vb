''' <summary>
''' Form class CommDriverASMBTCP creates and disposes, taking its TheDeviceDriver control.
''' </summary>
Friend Class CommFormASMBTCP

End Class
