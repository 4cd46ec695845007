Partial Friend Class CommDriverASMBTCP

    ''' <summary>
    ''' Copies the control's buffer into mRWRequest.Data after a successful read: one word per
    ''' INT16 value; coils and inputs one bit per value, 16 to a word, least significant first.
    ''' </summary>
    Private Sub CopyReadDataToRequestObject_Modbus()
        Dim i As Integer
        With mRWRequest.Data
            For i = 0 To .ArraySize - 1
                Select Case .DataTypeID
                    Case IOS4DataTypeIDEnum.INT16
                        .Item(i) = mDevice.GetDataWordM(i)
                    Case IOS4DataTypeIDEnum.BIT
                        .Item(i) = ReturnBit(i Mod 16, mDevice.GetDataWordM(i \ 16))
                End Select
            Next
        End With
    End Sub

End Class
