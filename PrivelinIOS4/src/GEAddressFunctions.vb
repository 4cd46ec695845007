'------------------------------------------------------------------------------      
' Class Name:	GEAddressFunctions
'------------------------------------------------------------------------------
Module GEAddressFunctions
    '
    Public Enum GEAddressPartEnum As Integer
        ''' <summary>
        ''' Selects which part GetGEAddressPart returns; any other value gives an empty string.
        ''' </summary>
        GEAddressPart_RegisterType = 1
        GEAddressPart_Element = 2
        GEAddressPart_Bit = 3
    End Enum
    '
    Public Function RemoveBitFromGEAddress(ByVal strAddress As String) As String

        Dim intPosn As Integer
        ' Binary comparison makes this search case-sensitive, so only "Bit" as AssembleGEAddress
        ' writes it is found. "%R100 BIT03" is returned whole, only trimmed.
        intPosn = InStr(strAddress, "Bit", CompareMethod.Binary)
        If intPosn = 0 Then
            RemoveBitFromGEAddress = Trim(strAddress)
        Else
            ' For "%R100 Bit03" the match is at 7, so the first 6 characters "%R100 " are kept and
            ' trimmed to "%R100".
            RemoveBitFromGEAddress = Trim(Left(strAddress, intPosn - 1))
        End If

    End Function
    '
    Public Function AssembleGEAddress(ByVal strFileType As String, ByVal lngElement As Integer, Optional ByVal lngBit As Integer = -1) As String

        Dim strAddress As String
        strAddress = UCase(strFileType) & lngElement
        ' Bits outside 0 to 15, including the default -1, are left off. For example, ("%r", 100,
        ' 3) gives "%R100 Bit03".
        If lngBit >= 0 And lngBit <= 15 Then
            strAddress = strAddress & " Bit" & Format(lngBit, "00")
        End If

        AssembleGEAddress = strAddress

    End Function
    '
    Public Function GetGEAddressPart(ByVal strAddress As String, ByVal lngPart As GEAddressPartEnum) As String

        Dim strPart As String
        Dim strRegisterType As String
        Dim intElement As Integer, intBit As Integer

        strPart = ""
        strAddress = UCase(Trim(strAddress))

        Select Case lngPart
            Case GEAddressPartEnum.GEAddressPart_RegisterType
                strRegisterType = ExtractRegisterType(strAddress)
                If strRegisterType <> "" Then strPart = strRegisterType
            Case GEAddressPartEnum.GEAddressPart_Element
                intElement = ExtractElement(strAddress)
                If intElement <> -1 Then strPart = CStr(intElement)
            Case GEAddressPartEnum.GEAddressPart_Bit
                intBit = ExtractBit(strAddress)
                ' Unlike the other parts, a missing or invalid bit comes back as "-1" rather than
                ' an empty string.
                strPart = CStr(intBit)
        End Select

        GetGEAddressPart = strPart

    End Function
    '
    ' ExtractRegisterType will extract the register type out of a fully assembled a GE
    ' address; namely %R, %M, or %T (can be lower case) will be returned.  If a valid
    ' type is not found, a zero-length string will be returned.
    '
    Private Function ExtractRegisterType(ByVal strAddress As String) As String

        Dim strRegisterType As String
        strRegisterType = UCase(Left(strAddress, 2))
        If strRegisterType = "%R" Or strRegisterType = "%M" Or strRegisterType = "%T" Then
            ExtractRegisterType = strRegisterType
        Else
            ExtractRegisterType = ""
        End If

    End Function
    '
    Private Function ExtractElement(ByVal strAddress As String) As Integer

        Dim intPosn As Integer

        ' This drops the two register-type characters. For "%R100 BIT03" the rest is "100 BIT03",
        ' and the space at 4 gives a length of 3 and "100". Without a space, "100BIT03" is cut
        ' before BIT in the same way.
        strAddress = Trim(Mid(strAddress, 3))
        If Not (IsNumeric(strAddress)) Then
            intPosn = InStr(strAddress, " ", CompareMethod.Binary) - 1
            If intPosn = -1 Then intPosn = InStr(1, strAddress, "BIT", CompareMethod.Text) - 1
            If intPosn = -1 Then
                ExtractElement = -1
                Exit Function
            End If
            strAddress = Mid(strAddress, 1, intPosn)
        End If

        If IsNumeric(strAddress) Then
            ExtractElement = CInt(strAddress)
        Else
            ExtractElement = -1
        End If

    End Function
    '
    Private Function ExtractBit(ByVal strAddress As String) As Integer

        Dim intPosn As Integer
        Dim intBit As Integer

        ' Adding 3 steps past "BIT", so a miss (InStr returns 0) shows up as 3. For "%R100 BIT03",
        ' BIT starts at 7 and the digits start at 10.
        intPosn = InStr(1, strAddress, "BIT", CompareMethod.Text) + 3
        If intPosn = 3 Then
            ExtractBit = -1
            Exit Function
        End If

        ' Conversion errors are caught through Err instead of a Try block, which turns text such
        ' as "BITX" into -1.
        On Error Resume Next
        intBit = CInt(Mid(strAddress, intPosn))
        If Err.Number <> 0 Then
            Err.Clear()
            ExtractBit = -1
            Exit Function
        End If

        ' Values such as 16 convert but are rejected, matching the 0 to 15 range that
        ' AssembleGEAddress writes.
        If intBit < 0 Or intBit > 15 Then
            ExtractBit = -1
            Exit Function
        End If

        ExtractBit = intBit

    End Function
    '
End Module
