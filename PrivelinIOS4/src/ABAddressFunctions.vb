'------------------------------------------------------------------------------
' Class Name:	ABAddressFunctions
' Description:	Parts of Allen-Bradley file addresses such as "N7:0", "F8:1" and "B3:0/5".
'------------------------------------------------------------------------------
Module ABAddressFunctions
    '
    Public Enum ABAddressPartEnum As Integer
        FileType = 1
        Bit = 2
    End Enum
    '
    ''' <summary>
    ''' Drops the "/b" bit part: "B3:0/5" gives "B3:0". An address without one comes back trimmed.
    ''' </summary>
    Public Function RemoveBitFromABAddress(ByVal strAddress As String) As String
        Dim intPosn As Integer = InStr(strAddress, "/")
        If intPosn = 0 Then Return Trim(strAddress)
        Return Trim(Left(strAddress, intPosn - 1))
    End Function
    '
    ''' <summary>
    ''' FileType gives the upper-cased letters before the file number ("N7:0" gives "N"); Bit gives
    ''' the number after "/" ("B3:0/5" gives "5"), or "-1" when there is none or it is not a number.
    ''' </summary>
    Public Function GetABAddressPart(ByVal strAddress As String, ByVal lngPart As ABAddressPartEnum) As String
        strAddress = UCase(Trim(strAddress))
        Select Case lngPart
            Case ABAddressPartEnum.FileType
                Dim intLength As Integer = 0
                While intLength < strAddress.Length AndAlso Char.IsLetter(strAddress(intLength))
                    intLength += 1
                End While
                Return Left(strAddress, intLength)
            Case ABAddressPartEnum.Bit
                Dim intPosn As Integer = InStr(strAddress, "/")
                Dim strBit As String = Mid(strAddress, intPosn + 1)
                If intPosn = 0 OrElse Not IsNumeric(strBit) Then Return "-1"
                Return CStr(CInt(strBit))
        End Select
        Return ""
    End Function
    '
End Module
