Option Strict On
Option Explicit On
Imports Breeze

''' <summary>
''' Functions for monitor codes
''' </summary>
''' <remarks></remarks>
Public Module MCFunctions

    ''' <summary>
    ''' Monitor codes
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum MCEnum
        ' NOTE: Also need to change modDV_Constants.

        MC_Normal = 0               ' Value equal to zero or below machine accuracy

        ''' <summary>
        ''' Codes 1 to 10 are unused. Numbering resumes at 11, and each following member takes the
        ''' next value, up to MC_Substitute_MaxPotential = 51.
        ''' </summary>
        MC_PrimaryDrift = 11
        MC_AncillaryDrift
        MC_ProcessDown

        MC_Calibration              ' a calibration is being currently performed
        MC_PrevMaint
        MC_PrimaryMalf
        MC_AncillaryMalf
        MC_DarsMalf
        MC_SampleMalf
        MC_CorrMaint
        MC_Other
        MC_CommError
        MC_TimeshareDown            ' The unit is counted down due to high analyzer count
        MC_TimeshareCal             ' The unit is calibrating so data are considered insufficient
        MC_Backflush
        MC_DBSubstitute_Derived     ' Value substituted by DB (as specified in DB) or formula
        MC_BadODBCData              ' Archived MC_DBSubstitute_Derived (Original 2008 data)
        MC_FormulaInputOOR
        MC_CalAndDown               ' For MID files a duplicate hour was found and one had a mc_calandown, so take that one
        MC_Timeshare                ' The unit is timeshared
        MC_ValueOOR                 ' Value < SCVMIN or Value > SCVMAX
        MC_ValueOORDown             ' MC_ValueOOR, a primary MC and MC_DownHistData
        MC_DataNotQA
        MC_InsufficientData
        MC_200PctValue              ' Hour Value >= 2 x DAHSVAL
        MC_200PctValueHistData      ' Hour Value >= 2 x DAHSVAL in historical data
        MC_InvalidHistData
        MC_ValidHistData            ' Valid historical data
        MC_DownHistData             ' Hourly data was missing

        ' 75%
        MC_Substitute_AvgHBHA       ' Default substitution as required by 63 FR 67561
        MC_Substitute_AvgXHrsBA     ' Substituted use GLAVGINV properties
        MC_Substitute_30DayMax      ' Substituted use GLMAXINV properties
        MC_Substitute_365DayMax     ' Substituted use GLMAXINVX properties
        MC_Substitute_MaxSinceCert  ' Substituted use GLMAXINVH properties
        MC_Substitute_Other         ' Substituted by any other monitor code*
        ' 75%

        ' 90%
        MC_Substitute_75Initial     ' first part of 75% rules
        MC_Substitute_75LookBackAvg ' 7529SUB.xls:2 look back period and average
        MC_Substitute_75_95Percent  ' 7529SUB.xls:3 >= 95.1% of possible data in the look back period
        MC_Substitute_75_90Percent  ' 7529SUB.xls:4 90.1% to 95.0% of possible data in the look back period
        MC_Substitute_75LookBackMax ' 7529SUB.xls:5 max
        ' 90%

        MC_Substitute_MaxPotential  ' Potential Emissions ?% of every hour during entire quarter

        ' SCAQMD
        MC_SCAQMDUnder5Pct = 54 ' Under 5 percent of hours are valid in quarter
        MC_SCAQMDValidUnder10Pct ' Valid - under 10 percent invalid in quarter
        MC_SCAQMDValid10Pct ' Valid - 10 percent invalid in quarter
        MC_SCAQMDValidOver95Pct ' Valid - over 95 percent valid in quarter
        MC_SCAQMDInvalidOver95Pct ' Invalid - over 95 percent invalid in quarter
        ' SCAQMD

        MC_Invalid_NoHDROverwrite
        MC_DownNA

        MC_DiluentCap               ' based on pollutant monitoring and diluent monitor checks

        MC_Smallest = 0
        ''' <summary>
        ''' This must equal the highest code, because the priority table is sized from it. A new
        ''' code above 61 without raising this value would make CombineMonitorCodes throw and
        ''' IsMonitorCode return False.
        ''' </summary>
        MC_Largest = 61

        ''' <summary>
        ''' Each alias names the lowest-priority member of its class in the priority table:
        ''' MC_Normal at 3999 among good codes, MC_ProcessDown at 1999 among down codes, and
        ''' MC_DarsMalf at 2990 among invalid codes.
        ''' </summary>
        MC_LowestPriorityGood = MC_Normal
        MC_LowestPriorityDown = MC_ProcessDown
        MC_LowestPriorityInvalid = MC_DarsMalf
    End Enum

    ''' <summary>
    ''' This marks an unassigned slot. It ranks after every invalid code (up to 2990) and before
    ''' every substituted or good code (3020 and up), so an unused code fed to CombineMonitorCodes
    ''' beats any good code.
    ''' </summary>
    Private Const cPriorityForNonexistentMC As Int16 = 2999

    ''' <summary>
    ''' Indexed by MCEnum value from 0 to MC_Largest, and a lower number means a higher priority.
    ''' Down codes take 1000 to 1999, invalid codes 2000 to 2990, and substituted and other good
    ''' codes 3020 to 3999.
    ''' </summary>
    Private mMCPriority() As Int32

    ' Static Constructor
    Sub New()
        ' Priority codes taken from the file "dvconstants.for"

        ReDim mMCPriority(MCEnum.MC_Largest)

        ' This runs once as the module's shared constructor, before any function here reads the
        ' table. Every slot starts at the sentinel so that the gaps 1 to 10, 52 and 53 stay
        ' recognisable.
        Dim i As Int32
        For i = mMCPriority.GetLowerBound(0) To mMCPriority.GetUpperBound(0)
            mMCPriority(i) = cPriorityForNonexistentMC
        Next i

        ' Down codes take 1000 to 1999, so a down code always wins over any other code in
        ' CombineMonitorCodes.
        mMCPriority(MCEnum.MC_DownNA) = 1000
        mMCPriority(MCEnum.MC_DownHistData) = 1010
        mMCPriority(MCEnum.MC_ValueOORDown) = 1020
        mMCPriority(MCEnum.MC_CalAndDown) = 1030
        mMCPriority(MCEnum.MC_TimeshareDown) = 1040
        mMCPriority(MCEnum.MC_ProcessDown) = 1999
        ' Invalid codes take 2000 to 2170 here and 2960 to 2990 below. All of them lose to down
        ' codes and beat substituted data.
        mMCPriority(MCEnum.MC_Invalid_NoHDROverwrite) = 2000
        mMCPriority(MCEnum.MC_TimeshareCal) = 2010
        mMCPriority(MCEnum.MC_Timeshare) = 2020
        mMCPriority(MCEnum.MC_PrevMaint) = 2030
        mMCPriority(MCEnum.MC_CorrMaint) = 2040
        mMCPriority(MCEnum.MC_Backflush) = 2050
        mMCPriority(MCEnum.MC_Calibration) = 2060
        mMCPriority(MCEnum.MC_PrimaryDrift) = 2070
        mMCPriority(MCEnum.MC_AncillaryDrift) = 2080
        mMCPriority(MCEnum.MC_PrimaryMalf) = 2090
        mMCPriority(MCEnum.MC_AncillaryMalf) = 2100
        mMCPriority(MCEnum.MC_SampleMalf) = 2110
        mMCPriority(MCEnum.MC_InvalidHistData) = 2120
        mMCPriority(MCEnum.MC_BadODBCData) = 2130
        mMCPriority(MCEnum.MC_DataNotQA) = 2140
        mMCPriority(MCEnum.MC_SCAQMDInvalidOver95Pct) = 2150
        mMCPriority(MCEnum.MC_ValueOOR) = 2160
        mMCPriority(MCEnum.MC_InsufficientData) = 2170

        mMCPriority(MCEnum.MC_Other) = 2960
        mMCPriority(MCEnum.MC_FormulaInputOOR) = 2970
        mMCPriority(MCEnum.MC_CommError) = 2980
        mMCPriority(MCEnum.MC_DarsMalf) = 2990

        ' Substituted and derived data take 3020 to 3160. The smaller number wins, so
        ' MC_DBSubstitute_Derived outranks every MC_Substitute_ code.
        mMCPriority(MCEnum.MC_DBSubstitute_Derived) = 3020
        mMCPriority(MCEnum.MC_Substitute_MaxPotential) = 3030
        mMCPriority(MCEnum.MC_Substitute_75LookBackMax) = 3040
        mMCPriority(MCEnum.MC_Substitute_75_95Percent) = 3050
        mMCPriority(MCEnum.MC_Substitute_75_90Percent) = 3060
        mMCPriority(MCEnum.MC_Substitute_75LookBackAvg) = 3070
        mMCPriority(MCEnum.MC_Substitute_75Initial) = 3080
        mMCPriority(MCEnum.MC_Substitute_MaxSinceCert) = 3090
        mMCPriority(MCEnum.MC_Substitute_365DayMax) = 3100
        mMCPriority(MCEnum.MC_Substitute_30DayMax) = 3110
        mMCPriority(MCEnum.MC_Substitute_AvgXHrsBA) = 3120
        mMCPriority(MCEnum.MC_Substitute_AvgHBHA) = 3130
        mMCPriority(MCEnum.MC_Substitute_Other) = 3140
        mMCPriority(MCEnum.MC_200PctValue) = 3150
        mMCPriority(MCEnum.MC_200PctValueHistData) = 3160

        mMCPriority(MCEnum.MC_SCAQMDValidOver95Pct) = 3170
        mMCPriority(MCEnum.MC_SCAQMDValid10Pct) = 3180
        mMCPriority(MCEnum.MC_SCAQMDValidUnder10Pct) = 3190
        mMCPriority(MCEnum.MC_SCAQMDUnder5Pct) = 3200
        mMCPriority(MCEnum.MC_DiluentCap) = 3210

        mMCPriority(MCEnum.MC_ValidHistData) = 3990

        ' MC_Smallest is 0, the same slot as MC_Normal, so normal data has the lowest priority of
        ' all and loses to any other code.
        mMCPriority(MCEnum.MC_Smallest) = 3999

    End Sub

    ''' <summary>
    ''' Function that returns true if the argument MC is a valid monitor code.
    ''' </summary>
    ''' <param name="mc"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsMonitorCode(ByVal mc As MCEnum) As Boolean
        ' Out-of-range values skip this block, and the function returns its default, False.
        If mc >= MCEnum.MC_Smallest AndAlso _
           mc <= MCEnum.MC_Largest Then

            ' Codes in range that were never given a priority (1 to 10, 52 and 53) are not monitor
            ' codes.
            Return (mMCPriority(mc) <> cPriorityForNonexistentMC)
        End If
    End Function

    ''' <summary>
    ''' Checks to see if the passed in monitor code is from substituted data (75%, 90%)
    ''' </summary>
    ''' <param name="mc">Monitor Code</param>
    ''' <returns>True/False</returns>
    ''' <remarks></remarks>
    Public Function IsMonitorCodeSubstitutedData(ByVal mc As MCEnum) As Boolean
        Select Case mc
            ' These are all the MC_Substitute_ codes, 40 to 51.
            Case MCEnum.MC_Substitute_AvgHBHA, MCEnum.MC_Substitute_AvgXHrsBA, MCEnum.MC_Substitute_30DayMax, _
                MCEnum.MC_Substitute_365DayMax, MCEnum.MC_Substitute_MaxSinceCert, MCEnum.MC_Substitute_Other, _
                MCEnum.MC_Substitute_75Initial, MCEnum.MC_Substitute_75LookBackAvg, MCEnum.MC_Substitute_75_95Percent, _
                MCEnum.MC_Substitute_75_90Percent, MCEnum.MC_Substitute_75LookBackMax
                Return True

            Case MCEnum.MC_Substitute_MaxPotential
                Return True
        End Select

        Return False
    End Function

    ''' <summary>
    ''' Checks to see if the passed in monitor code is one of the down codes.
    ''' </summary>
    ''' <param name="mc">Monitor Code</param>
    ''' <returns>True if the monitor code represents a down code.</returns>
    ''' <remarks></remarks>
    Public Function IsMonitorCodeDown(ByVal mc As MCEnum) As Boolean
        Select Case mc
            Case MCEnum.MC_ProcessDown, MCEnum.MC_TimeshareDown, MCEnum.MC_DownHistData, _
                            MCEnum.MC_ValueOORDown, MCEnum.MC_CalAndDown, MCEnum.MC_DownNA
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Checks to see if the passed in monitor code is "good".
    ''' </summary>
    ''' <param name="mc">Monitor Code</param>
    ''' <returns>True if the monitor code is "good".</returns>
    ''' <remarks>Part of 60% Criteria.</remarks>
    Public Function IsMonitorCodeGood(ByVal mc As MCEnum) As Boolean
        Select Case mc
            ' These are exactly the codes with priority 3020 or more, so combining a good code
            ' with any down or invalid code yields the down or invalid one.
            ' MC_SCAQMDInvalidOver95Pct is not included.
            Case MCEnum.MC_Normal, MCEnum.MC_DBSubstitute_Derived, MCEnum.MC_200PctValue, MCEnum.MC_200PctValueHistData, MCEnum.MC_ValidHistData, _
                 MCEnum.MC_Substitute_AvgHBHA, _
                 MCEnum.MC_Substitute_AvgXHrsBA, MCEnum.MC_Substitute_30DayMax, _
                 MCEnum.MC_Substitute_365DayMax, MCEnum.MC_Substitute_MaxSinceCert, _
                 MCEnum.MC_Substitute_Other, MCEnum.MC_Substitute_75Initial, _
                 MCEnum.MC_Substitute_75LookBackAvg, MCEnum.MC_Substitute_75_95Percent, _
                 MCEnum.MC_Substitute_75_90Percent, MCEnum.MC_Substitute_75LookBackMax, _
                 MCEnum.MC_Substitute_MaxPotential, MCEnum.MC_SCAQMDUnder5Pct, _
                 MCEnum.MC_SCAQMDValidUnder10Pct, MCEnum.MC_SCAQMDValid10Pct, _
                 MCEnum.MC_SCAQMDValidOver95Pct, MCEnum.MC_DiluentCap
                Return True

            Case Else
                Return False

        End Select
    End Function

    ''' <summary>
    ''' Checks to see if a monitor code passed in represents a "Unknown Unit Status".
    ''' </summary>
    ''' <param name="mc">Monitor Code</param>
    ''' <returns>True if the monitor code represents a "Unknown Unit Status" monitor code, false otherwise.</returns>
    ''' <remarks>ComError always has to go to hourly file regardless of QA status</remarks>
    Public Function IsMonitorCodeUnknownUnitStatus(ByVal mc As MCEnum) As Boolean
        Select Case mc
            Case MCEnum.MC_DarsMalf, MCEnum.MC_CommError
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Checks to see if a monitor code passed in represents only used for SCAQMD.
    ''' </summary>
    ''' <param name="mc">Monitor Code</param>
    ''' <returns>True if the monitor code represents a SCAQMD monitor code, false otherwise.</returns>
    ''' <remarks></remarks>
    Public Function IsMonitorCodeOnlyForSCAQMD(ByVal mc As MCEnum) As Boolean
        Select Case mc
            ' This includes MC_SCAQMDInvalidOver95Pct, which IsMonitorCodeGood does not accept.
            Case MCEnum.MC_SCAQMDUnder5Pct, MCEnum.MC_SCAQMDValidUnder10Pct, _
                 MCEnum.MC_SCAQMDValid10Pct, MCEnum.MC_SCAQMDValidOver95Pct, MCEnum.MC_SCAQMDInvalidOver95Pct
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Combines two monitor codes and returns the one with higher priority.
    ''' </summary>
    ''' <param name="mc1">1st monitor code</param>
    ''' <param name="mc2">2nd monitor code</param>
    ''' <returns>The one with higher priority</returns>
    ''' <remarks></remarks>
    Public Function CombineMonitorCodes(ByVal mc1 As MCEnum, _
                    ByVal mc2 As MCEnum) As MCEnum
        ' There is no range check, so a value outside 0 to MC_Largest throws
        ' IndexOutOfRangeException. On equal priority mc1 is returned, which happens only when
        ' both codes are the same or both are unused. For example, MC_Calibration (2060) with
        ' MC_Substitute_30DayMax (3110) gives MC_Calibration.
        If (mMCPriority(mc1) <= mMCPriority(mc2)) Then
            Return mc1
        Else
            Return mc2
        End If
    End Function

End Module
