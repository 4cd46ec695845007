Partial Friend Class CommDriverASGESRTP

    ''' <summary>
    ''' Copies the control's buffer into mRWRequest.Data after a successful read: words, longs or
    ''' floats by element for %R; for a BIT in a %R word, the bit of word 0; for %M and %T, one
    ''' bit per value, packed 16 to a word from the bit the read started at.
    ''' </summary>
    Private Sub CopyReadDataToRequestObject_GESRTP()
        Dim intIndex, intBit As Integer
        With mRWRequest.Data
            Select Case GEAddressFunctions.GetGEAddressPart(mRWRequest.DataAddress, GEAddressFunctions.GEAddressPartEnum.GEAddressPart_RegisterType)
                Case "%R"
                    For intIndex = 0 To .ArraySize - 1
                        Select Case .DataTypeID
                            Case IOS4DataTypeIDEnum.INT16
                                .Item(intIndex) = mDevice.GetDataWordM(intIndex)
                            Case IOS4DataTypeIDEnum.INT32
                                .Item(intIndex) = mDevice.GetDataLongM(intIndex)
                            Case IOS4DataTypeIDEnum.REAL
                                .Item(intIndex) = mDevice.GetDataFloatM(intIndex)
                            Case IOS4DataTypeIDEnum.BIT
                                intBit = CInt(GEAddressFunctions.GetGEAddressPart(mRWRequest.DataAddress, GEAddressFunctions.GEAddressPartEnum.GEAddressPart_Bit))
                                .Item(intIndex) = (mDevice.GetDataWordM(0) >> intBit) And 1
                        End Select
                    Next
                Case "%M", "%T"
                    ' A single value was read from the start of its byte (see SetOCXProperties_GE),
                    ' so its bit lies that far into the buffer.
                    Dim intOffset As Integer = 0
                    If Not .IsArray Then intOffset = (CInt(GEAddressFunctions.GetGEAddressPart(mRWRequest.DataAddress, GEAddressFunctions.GEAddressPartEnum.GEAddressPart_Element)) - 1) Mod 8
                    For intIndex = 0 To .ArraySize - 1
                        intBit = intOffset + intIndex
                        .Item(intIndex) = (mDevice.GetDataWordM(intBit \ 16) >> (intBit Mod 16)) And 1
                    Next
            End Select
        End With
    End Sub

End Class
