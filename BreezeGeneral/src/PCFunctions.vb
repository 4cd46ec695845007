Option Strict On
Option Explicit On
Imports Breeze

''' <summary>
''' Functions for process codes
''' </summary>
''' <remarks></remarks>
Public Module PCFunctions

    ''' <summary>
    ''' Process codes
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum PCEnum
        ''' <summary>
        ''' PC_Normal is 8, but PC_ChangingFuels resets to 1, so the members up to
        ''' PC_CleanControlEquip take 1 to 7. Values 10 to 12 are not process codes.
        ''' </summary>
        PC_Smallest = 1
        PC_Normal = 8
        PC_ChangingFuels = PC_Smallest
        PC_ControlEquipMalf
        PC_Startup
        PC_Shutdown
        PC_ChangingLevel
        PC_CleanProcessEquip
        PC_CleanControlEquip
        PC_Other = 9
        PC_ProcessDown = 13
        PC_Largest = PC_ProcessDown

        PC_HDROffset = 100
    End Enum

    ''' <summary>
    ''' Checks to see if the passed in process code is one of the process codes.
    ''' </summary>
    ''' <param name="pc">Process Code</param>
    ''' <returns>True/False</returns>
    ''' <remarks></remarks>
    Public Function IsProcessCode(ByVal pc As PCEnum) As Boolean
        Select Case pc
            Case PCEnum.PC_ChangingFuels, PCEnum.PC_ControlEquipMalf, PCEnum.PC_Startup, _
                  PCEnum.PC_Shutdown, PCEnum.PC_ChangingLevel, _
                  PCEnum.PC_CleanProcessEquip, PCEnum.PC_CleanControlEquip, _
                  PCEnum.PC_Normal, PCEnum.PC_Other, PCEnum.PC_ProcessDown
                Return True

            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Combines two process codes and returns the one with the lower enumeration value.
    ''' </summary>
    ''' <param name="pc1">Process code 1</param>
    ''' <param name="pc2">Process code 2</param>
    ''' <returns>The process code with the lower enumeration value.</returns>
    ''' <remarks></remarks>
    Public Function CombineProcessCodes(ByVal pc1 As PCEnum, ByVal pc2 As PCEnum) As PCEnum
        ' There is no range check, and the lower value wins. Any of codes 1 to 7 beats PC_Normal
        ' (8), and PC_ProcessDown (13) loses to every other process code.
        If pc1 <= pc2 Then
            Return pc1
        Else
            Return pc2
        End If
    End Function

End Module
