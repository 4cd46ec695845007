''' <summary>
''' Texts and meanings of the result codes that the comm controls give in their Complete event.
''' 0 is success; 1 (can't connect) and 2 (no answer in time) mean the connection failed.
''' </summary>
Module ASErrors

    Private Function ResultCodeText(ByVal resultCode As Integer) As String
        Select Case resultCode
            Case 0 : Return "Success"
            Case 1 : Return "Can't connect to the node"
            Case 2 : Return "Transaction timed out"
            Case 3 : Return "Bad address"
            Case 4 : Return "Bad function or quantity"
            Case Else : Return "Unknown result code"
        End Select
    End Function

    Public Function CvtResultCodeToString_ASABTCP(ByVal resultCode As Integer, ByVal plcType As String) As String
        Return ResultCodeText(resultCode) & " (result code " & resultCode & "; PLCType=" & plcType & ")"
    End Function

    Public Function DoesResultCodeIndicateConnectionFailure_ASABTCP(ByVal resultCode As Integer, ByVal plcType As String) As Boolean
        Return resultCode = 1 OrElse resultCode = 2
    End Function

    ''' <summary>
    ''' The control's own result text is added when it has one.
    ''' </summary>
    Public Function ProcessResultCodeAndString(ByVal resultCode As Integer, ByVal resultString As String) As String
        Dim text As String = ResultCodeText(resultCode) & " (result code " & resultCode & ")"
        If Not String.IsNullOrEmpty(resultString) Then text &= ": " & resultString
        Return text
    End Function

    Public Function DoesResultCodeIndicateConnectionFailure_ASGESRTP(ByVal resultCode As Integer) As Boolean
        Return resultCode = 1 OrElse resultCode = 2
    End Function

End Module
