Public Module Const_IOS4

   '---------------------------------------------------------
   '
   '---------------------------------------------------------
   'Some of the more common, lower level machines we work with
   '---------------------------------------------------------
   'ALLEN_BRADLEY top-level machines
   '
   Public Const cCommDriverName_UNKNOWN As String = "UNKNOWN"
   '
   Public Const cCommDriverName_ASABTCP As String = "ASABTCP"
   ''' <summary>
   ''' Each quantity limit fills the packet size: 120 Int16 x 2 bytes = 240, and 60 floats x 4 bytes
   ''' = 240.
   ''' </summary>
   Public Const clngASABTCP_SLC5_Int16_MaxQty As Integer = 120
   Public Const clngASABTCP_SLC5_Float_MaxQty As Integer = 60
   Public Const clngASABTCP_SLC5_MaxPacketSize As Integer = 240
   Public Const clngASABTCP_CLX_MaxPacketSize As Integer = 492     '(without sequence number)
   '
   '---------------------------------------------------------
   'MODICON top-level machines
   '
   Public Const cCommDriverName_ASMBTCP As String = "ASMBTCP"
   Public Const cASMBTCP_Int16_MaxQty As Integer = 100
   ''' <summary>
   ''' 100 Int16 x 2 bytes = 200.
   ''' </summary>
   Public Const cASMBTCP_MaxPacketSize As Integer = 200
   '
   '---------------------------------------------------------
   'GE-Fanuc top-level machines
   '
   Public Const cCommDriverName_ASGESRTP As String = "ASGESRTP"
   'Actual manual says Max Datacount is 1968 for a 90/70 PLC (TCP), but for now we will go
   '500(word). The (byte)divisor for LanguageIdenfier Int16 is 1.984 -> 1015 53eee_ch10.pdf)
   Public Const clngASGESRTP_Int16_MaxQty As Integer = 500
   ''' <summary>
   ''' Each limit fills 1000 bytes: 500 x 2, 250 x 4 and 8000 bits / 8.
   ''' </summary>
   Public Const clngASGESRTP_Int32_MaxQty As Integer = 250
   Public Const clngASGESRTP_Float32_MaxQty As Integer = 250
   Public Const clngASGESRTP_Bit_MaxQty As Integer = 8000                                    'stgASGESRTP uses Encode7 for it's backup address encoding (2^31), so MaxAddressDistance = 4 * 2147483648 = 8589934592 bits
   '
   ' Actual manual says Max for 90/70 PLC (TCP) is 1600(bytes) but since the comm buffer adds 32 bytes to the 1000 std databytes, we will make that our hard max(desired).
   ' The (byte)divisor for LanguageIdenfier Bit is 0.2501 -> 2168 53eee_ch14.pdf)   
   Public Const clngASGESRTP_MaxPacketSize As Integer = 1000
   '
   '- Special names
   Public Const cQNameForInvalidRequests As String = "FAULTQUEUE"
   '
   Public Const cInvalidPortName As String = "???"
   '
End Module
