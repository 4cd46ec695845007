' Answers whether an integer MODC code belongs to a fixed set of codes marked available. The
' shared constructor fills a Boolean lookup array, indexed by the code value, once before first
' use. IsMODCAvailable bounds-checks the code against that array and returns its slot, so the enum
' serves only to name the indices.
Option Explicit On
Option Strict On

Public Class MODCFunctions

#Region " Constants "

    ''' <summary>
    ''' Values are the numeric codes themselves and double as array indices, so a code must lie
    ''' within the lookup array's bounds to be marked.
    ''' </summary>
    Enum MODCEnum
        ' NOTE: If you add or delete, update mIsMODCAvailableList
        Unknown00 = 0
        PrimaryMonSys01 = 1
        BackupMonSys02 = 2
        AltMonSys03 = 3
        RMBackup04 = 4
        ParametricMethod05 = 5
        HBHAAvg06 = 6
        InitialAvg07 = 7
        Lookback90Pct08 = 8
        Lookback95Pct09 = 9
        LookbackMax10 = 10
        LookbackAvg11 = 11
        MPCMERMPF12 = 12
        DiluentCap14 = 14
        SO22ppm16 = 16
        LikeKindAnalyzer17 = 17
        MPC200Pct19 = 19
        FullScaleRange200Pct20 = 20
        NegativeReplacedWithZero21 = 21
        InletMonitor22 = 22
        MPCMERBypass23 = 23
        MEROverRangeAndMissingDiluent25 = 25
        OtherQA54 = 54
        OtherSubstituteData55 = 55
        Invalid99 = 99
    End Enum

#End Region

#Region " Private Class Data "

    ''' <summary>
    ''' Indices run 0 through 56. A slot is True only if the shared constructor sets it, so
    ''' Invalid99 and every unmarked code read False.
    ''' </summary>
    Private Shared mIsMODCAvailableList(56) As Boolean

#End Region

#Region " Constructor "

    ' Can't create instance of this class
    Private Sub New()
    End Sub

    Shared Sub New()

        ' Lookup list of MODC IDs (only those used for Excess Emissions)
        mIsMODCAvailableList(CInt(MODCEnum.PrimaryMonSys01)) = True
        mIsMODCAvailableList(CInt(MODCEnum.BackupMonSys02)) = True
        mIsMODCAvailableList(CInt(MODCEnum.AltMonSys03)) = True
        mIsMODCAvailableList(CInt(MODCEnum.RMBackup04)) = True
        mIsMODCAvailableList(CInt(MODCEnum.DiluentCap14)) = True
        mIsMODCAvailableList(CInt(MODCEnum.SO22ppm16)) = True
        mIsMODCAvailableList(CInt(MODCEnum.LikeKindAnalyzer17)) = True
        mIsMODCAvailableList(CInt(MODCEnum.MPC200Pct19)) = True
        mIsMODCAvailableList(CInt(MODCEnum.FullScaleRange200Pct20)) = True
        mIsMODCAvailableList(CInt(MODCEnum.NegativeReplacedWithZero21)) = True
        mIsMODCAvailableList(CInt(MODCEnum.InletMonitor22)) = True
        mIsMODCAvailableList(CInt(MODCEnum.OtherQA54)) = True

    End Sub

#End Region

#Region " Methods "

    Public Shared Function IsMODCAvailable(ByVal modc As Integer) As Boolean

        ' Out-of-range codes give False instead of an exception: 99 exceeds the upper bound 56,
        ' and -1 is below 0.
        If modc < mIsMODCAvailableList.GetLowerBound(0) OrElse _
            modc > mIsMODCAvailableList.GetUpperBound(0) Then
            Return False

        Else
            Return mIsMODCAvailableList(modc)
        End If

    End Function

#End Region

End Class
