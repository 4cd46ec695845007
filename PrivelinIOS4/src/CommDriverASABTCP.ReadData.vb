Partial Class CommDriverASABTCP

    ''' <summary>
    ''' Copies the control's buffer into mRWRequest.Data after a successful SLC5/PLC5 read: words
    ''' and floats by element; a BIT from the word read, at the bit its address names.
    ''' </summary>
    Private Sub CopyReadDataToRequestObject_PLC5AndSLC5()
        Dim i, intBit As Integer
        With mRWRequest.Data
            intBit = Math.Max(0, CInt(ABAddressFunctions.GetABAddressPart(mRWRequest.DataAddress, ABAddressFunctions.ABAddressPartEnum.Bit)))
            For i = 0 To .ArraySize - 1
                Select Case .DataTypeID
                    Case IOS4DataTypeIDEnum.INT16
                        .Item(i) = mDevice.GetDataWordM(i)
                    Case IOS4DataTypeIDEnum.REAL
                        .Item(i) = mDevice.GetDataFloatM(i)
                    Case IOS4DataTypeIDEnum.BIT
                        .Item(i) = (mDevice.GetDataWordM((intBit + i) \ 16) >> ((intBit + i) Mod 16)) And 1
                End Select
            Next
        End With
    End Sub

    ''' <summary>
    ''' Copies the control's buffer into mRWRequest.Data after a successful CLX read, by element
    ''' and type. A LOGIXSTRINGnn element is n characters of DataByte, ended early by a 0.
    ''' </summary>
    Private Sub CopyReadDataToRequestObject_CLX()
        Dim i, intChar, intCode As Integer
        With mRWRequest.Data
            Dim intChars As Integer = 0
            If .IsString Then intChars = CInt(Mid(.DataTypeName, Len("LOGIXSTRING") + 1))
            For i = 0 To .ArraySize - 1
                Select Case .DataTypeID
                    Case IOS4DataTypeIDEnum.BOOL
                        .Item(i) = If(mDevice.GetDataBitM(i), "1", "0")
                    Case IOS4DataTypeIDEnum.INT8
                        intCode = mDevice.GetDataByteM(i)
                        .Item(i) = If(intCode > 127, intCode - 256, intCode)
                    Case IOS4DataTypeIDEnum.INT16
                        .Item(i) = mDevice.GetDataWordM(i)
                    Case IOS4DataTypeIDEnum.INT32
                        .Item(i) = mDevice.GetDataLongM(i)
                    Case IOS4DataTypeIDEnum.REAL
                        .Item(i) = mDevice.GetDataFloatM(i)
                    Case Else
                        If .IsString Then
                            Dim sb As New System.Text.StringBuilder
                            For intChar = 0 To intChars - 1
                                intCode = mDevice.DataByte(CShort(i * intChars + intChar))
                                If intCode = 0 Then Exit For
                                sb.Append(ChrW(intCode))
                            Next
                            .Item(i) = sb.ToString
                        End If
                End Select
            Next
        End With
    End Sub

End Class
