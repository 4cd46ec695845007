Option Strict On
Option Explicit On
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports Breeze.General.StringRoutines
Imports Breeze.General.MCFunctions
Imports Breeze.General.MessageRaising
Imports Breeze.General.RealRounding

''' <summary>
''' A time series held as fixed-length slots, starting at mPeriodStart, each mIntervalLength
''' units of mIntervalType long. Values are stored in one array that matches the expected type.
''' Getters and setters convert to and from the other types, and anything that cannot be
''' converted becomes null. An out-of-range index is reported, then read as null or ignored on
''' write.
''' </summary>
Public Class DataValueArray
    Implements ICloneable

    '----------------------------------------------------------------------------
    'DataValueArray - Used for holding time series data. There are two ways to access
    ' the data values, either by passing an index into the array or by passing a timestamp
    ' and then doing a calculation to determine the index that corresponds to that
    ' timestamp.
    '
    ' For "irregular" time series, i.e. monthly or quarterly, the mapping from
    ' time stamp to index varies from series to series. I pass in the starting
    ' timestamp as part of the constructor and then treat the irregular series
    ' just like a regular series, with a constant time interval between values.
    ' This is a simple way to allow the user to treat both regular and irregular
    ' time series the same.
    '
    ' A time series can take on real values, integer values or string values. There
    ' are different constructors for each value time. It is expected that the data
    ' value type will be known up front. Data values can be accessed/changed as
    ' the desired type with a "cast". For example, a real value stored in the array
    ' can also be retrieved as an equivalent integer value and visa versa. Any attempt
    ' to convert a string value to an integer or real value will return the "Non-
    ' Numeric" value if the string does not represent a data value.
    '
    ' Each data value can also have an associated Missing Code (MC) value. When a
    ' DataValueArray is created, MC handling during the reading of values
    ' will be set at that time. If reading values from a database, the boolean
    ' property "IncludeMCs" indicates whether accompanying MC values will be
    ' read also.  If reading values from an external binary compliance file, MC
    ' handling is dependent on the value of the "NonNumericToMC" option on the
    ' global options form.
    '----------------------------------------------------------------------------

    Protected mInitializedOK As Boolean  'Did all variables initialize OK?
    Protected mKey As String  'Used by program to locate this DataValueArray e.g. "GENH:NP_N41119"
    Protected mDataSource As String  'The original data source for this DataValueArray "ResData.mdb;GENH:NP_N41119"
    ''' <summary>
    ''' The start of slot 0. Every index and timestamp conversion is measured from here.
    ''' </summary>
    Protected mPeriodStart As Date   '1/1/2003 or whatever start period is + start time (e.g hr beginning time)
    ''' <summary>
    ''' The number of slots, and the length of every per-slot array.
    ''' </summary>
    Protected mIntervalCount As Integer  '2920=Number of values in array (8760 / 3)
    Protected mIntervalType As DateInterval  'DateInterval.Hour = type of interval length i.e. hour, quarter hour, month, etc
    Protected mIntervalLength As Integer   'Each value in the array represents how many hrs, minutes or quarters?
    Protected mExpectedDataType As ExpectedDataTypeEnum 'Will hold either integer or real values
    Protected mIgnoreMCs As Boolean  'Ignoring MCs or keeping them?
    Protected mFormatString As String  'Format string for output of reals and ints (e.g. "0.000")

    ''' <summary>
    ''' Allocated only when MCs are kept, otherwise Nothing.
    ''' </summary>
    Protected mMCs As MCEnum()
    Protected mValues_Integer() As Integer
    Protected mValues_Real() As Double
    Protected mValues_String As String()
    ''' <summary>
    ''' Allocated only for integer and real data. A True flag always goes with a stored value of
    ''' 0.
    ''' </summary>
    Protected mIsNonNumeric() As Boolean  'Stores flag that indicates values in
    ' array are non-numeric (e.g. "-")

    'Variables and constants for Change tracking
    Protected mInhibitChanges As Boolean 'Can be used to prohibit changes - changes = True if changes were made
    Protected mIsChangeTrackingEnabled As Boolean 'Keep track of changes on or off?
    Protected mChangesMade As Boolean  'Monitor when first change occurs
    ''' <summary>
    ''' Stays Nothing until the first change with tracking on, and goes back to Nothing on
    ''' ClearAllChangeFlags.
    ''' </summary>
    Protected mChangeFlags As ChangeFlags()     ' Change flags. Valid only if mChangesMade = True
    ''' <summary>
    ''' Set True by whole-array writes and False by any single or range write.
    ''' </summary>
    Protected mAreAllValuesTheSame As Boolean   ' TRUE, if all values are the same and MCs all the same, FALSE otherwise
    '----------------------------------------------------------------------------
    'RoundingPriorToPRINT
    'ROUND   2       0.001   0.000001

    'This format means set all decimals to null
    'Formatting string = "0.0E+0"

    'If a print format has 0 decimals, round real to nearest integer before print, i.e.
    'round to zero decimals

    '----------------------------------------------------------------------------
    Public Sub New _
    (ByVal dataSource As String, ByVal firstDateInQuarter As Date,
     ByVal expectedDataType As ExpectedDataTypeEnum,
     Optional ByVal ignoreMCs As Boolean = True,
     Optional ByVal key As String = "", Optional ByVal enableChangeTracking As Boolean = False,
     Optional ByVal initializeToNull As Boolean = False, Optional ByVal formatString As String = Nothing)
        'Creates a "quarterly" DataValueArray

        Me.New _
        (dataSource, firstDateInQuarter, CalendarRoutines.GetHoursInQuarter(firstDateInQuarter),
         DateInterval.Hour, 1, expectedDataType, ignoreMCs, key, enableChangeTracking, initializeToNull, formatString)

    End Sub

    '----------------------------------------------------------------------------
    Public Sub New _
    (ByVal dataSource As String, ByVal periodStart As Date, ByVal intervalCount As Integer,
     ByVal intervalType As DateInterval, ByVal intervalLength As Integer,
     ByVal expectedDataType As ExpectedDataTypeEnum,
     Optional ByVal ignoreMCs As Boolean = True,
     Optional ByVal key As String = "", Optional ByVal enableChangeTracking As Boolean = False,
     Optional ByVal initializeToNull As Boolean = False, Optional ByVal formatString As String = Nothing)
        'Initially sets all values to 0. Them immeadiately initializes to all null values (if the
        ' optional parameter is True. Initializing to null can be resource intensive for large data sets. 
        '
        'Creates "normal" DataValueArray. All timestamps and values are not initialized.
        ' For a qurterly DataValueArray, set period start to first Date of quarter at
        ' the beginning time for yr/q.
        '
        ' For hourly time series with no missing hours (for instance the filter
        ' points) you can initialize the time series with 4 parameters, i.e.
        '  ts_bigh.SetAllValues(TermiteData.ExpectedDataTypeEnum.RealData)
        ' For a time series in which ther might be 11 missing hrs, use 7
        ' parameters.
        ' IntervalCount is the starting number of values. If this is a quarterly ts, say
        ' "1993q2," then Count will equal the number of hours in the array.
        'DarsMalf = starting value if the DV is real or integer. If the DV were string, then
        ' arrays aren't initialized at all.
        'Example: the heat rate series needs to average the two pump series to
        ' produce one series. I create a new dv with 4 parameters and set every
        ' value to DarsMalf (usually zero) without having to deal with the date "1/1/2003 Hb 1 QH1"
        ' Setting 1 million floats to DarsMalf was taking 4 mins. I added a IntArraySetTo zero subrt
        ' and it cut the time to 2 min. Then I compile to native and it cut it to 1 min.

        mDataSource = dataSource
        mPeriodStart = periodStart
        mIntervalCount = intervalCount
        mIntervalType = intervalType
        mIntervalLength = intervalLength
        mExpectedDataType = expectedDataType
        mIgnoreMCs = ignoreMCs
        mFormatString = ""
        mKey = key

        mIsChangeTrackingEnabled = enableChangeTracking
        mAreAllValuesTheSame = True

        ' This replaces the blank assigned above, so the stored format is the argument itself,
        ' which is Nothing when omitted. GetValue_String then formats with plain ToString.
        mFormatString = formatString

        ' Only the value array for the chosen type is allocated, and every other value array
        ' stays Nothing. The Clone methods and every type branch depend on this. Each array
        ' holds mIntervalCount slots, indexed 0 to mIntervalCount - 1.
        Select Case mExpectedDataType
            Case ExpectedDataTypeEnum.IntegerData
                ' Without initializeToNull, each slot is 0 with its non-numeric flag False, so
                ' it reads back as numeric 0, not as null.
                ReDim mValues_Integer(mIntervalCount - 1)
                If mIgnoreMCs = False Then
                    ReDim mMCs(mIntervalCount - 1)
                End If
                ' Only integer and real arrays carry non-numeric flags. For string data, a
                ' null value is stored as an empty string instead.
                ReDim mIsNonNumeric(mIntervalCount - 1)
                mInitializedOK = True
                If initializeToNull Then
                    ' With tracking on, SetAllValuesToNull flags every slot, so the flags are
                    ' cleared straight after it.
                    SetAllValuesToNull() 'don't change mChangeFlags because values have been initialized, not changed
                    ClearAllChangeFlags()   'This fails if real OR integer version used (calls value init method)
                End If
            Case ExpectedDataTypeEnum.RealData
                ReDim mValues_Real(mIntervalCount - 1)
                If mIgnoreMCs = False Then
                    ReDim mMCs(mIntervalCount - 1)
                End If
                ReDim mIsNonNumeric(mIntervalCount - 1)
                mInitializedOK = True
                If initializeToNull Then
                    SetAllValuesToNull() 'don't change mChangeFlags because values have been initialized, not changed
                    ClearAllChangeFlags()   'This fails if real OR integer version used (calls value init method)
                End If
            Case ExpectedDataTypeEnum.StringData
                ' String slots start as Nothing, and GetValue_String returns them as an empty
                ' string.
                ReDim mValues_String(mIntervalCount - 1)
                If mIgnoreMCs = False Then
                    ReDim mMCs(mIntervalCount - 1)
                End If
                mInitializedOK = True
            Case Else
                ' An unknown type leaves mInitializedOK False. After that, every getter
                ' returns null, 0 or empty, and every setter returns without changing
                ' anything.
                mInitializedOK = False
        End Select
    End Sub

    '-----------------------------------------------------------------------------
    ' ***%***  Property Group
    '-----------------------------------------------------------------------------
    Public ReadOnly Property InitializedOK() As Boolean
        <DebuggerStepThrough()> Get
            InitializedOK = mInitializedOK
        End Get
    End Property


    Public ReadOnly Property Key() As String
        <DebuggerStepThrough()> Get
            Key = mKey
        End Get
    End Property

    Public ReadOnly Property DataSource() As String
        <DebuggerStepThrough()> Get
            DataSource = mDataSource
        End Get
    End Property

    Public ReadOnly Property PeriodStart() As Date
        <DebuggerStepThrough()> Get
            PeriodStart = mPeriodStart
        End Get
    End Property

    Public ReadOnly Property PeriodEnd() As Date
        <DebuggerStepThrough()> Get
            ' This is the start of the last slot, not the end of the period. For example, 2920
            ' three-hour slots starting at 00:00 give a PeriodEnd 8757 hours after the start.
            PeriodEnd = DateAdd(mIntervalType, mIntervalLength * (mIntervalCount - 1), mPeriodStart)
        End Get
    End Property

    Public ReadOnly Property IntervalCount() As Integer
        <DebuggerStepThrough()> Get
            IntervalCount = mIntervalCount
        End Get
    End Property


    Public ReadOnly Property IntervalType() As DateInterval
        <DebuggerStepThrough()> Get
            IntervalType = mIntervalType
        End Get
    End Property

    Public ReadOnly Property IntervalLength() As Integer
        <DebuggerStepThrough()> Get
            IntervalLength = mIntervalLength
        End Get
    End Property


    Public ReadOnly Property ExpectedDataType() As ExpectedDataTypeEnum
        <DebuggerStepThrough()> Get
            ExpectedDataType = mExpectedDataType
        End Get
    End Property

    Public ReadOnly Property IgnoreMCs() As Boolean
        <DebuggerStepThrough()> Get
            IgnoreMCs = mIgnoreMCs
        End Get
    End Property

    Public Property FormatString() As String
        <DebuggerStepThrough()> Get
            FormatString = mFormatString
        End Get
        Set(ByVal Value As String)
            mFormatString = Value
        End Set
    End Property

    Public Sub RoundAllValues()
        ' -------------------------------------------------------
        ' Rounds all real values in the DVA to their format
        ' (if the DCA has a format)
        ' Otherwise this method does nothing.
        ' -------------------------------------------------------

        Dim i As Integer
        Dim RealValue As TermiteReal

        If mInitializedOK = False Then
            Exit Sub
        End If
        If StringRoutines.IsStringNZ(mFormatString) = True Then Exit Sub
        ' Only real data is rounded. Integer and string arrays are left unchanged.
        If mExpectedDataType <> ExpectedDataTypeEnum.RealData Then
            Exit Sub
        End If

        ' Non-numeric slots are skipped, so they keep their stored 0 and stay null.
        For i = 0 To mIntervalCount - 1
            If mIsNonNumeric(i) = False Then
                RealValue.Value = mValues_Real(i)
                RealValue.Round(mFormatString)
                mValues_Real(i) = RealValue.Value
            End If
        Next
    End Sub

    '-----------------------------------------------------------------------------
    ' ***%***  Property Group
    '-----------------------------------------------------------------------------

    Public ReadOnly Property AreAllValuesTheSame() As Boolean
        <DebuggerStepThrough()> Get
            Return mAreAllValuesTheSame
        End Get
    End Property

    Public Sub RecheckAreAllValuesTheSameProperty()
        ' -------------------------------------------------------
        ' Sets the mAreAllValuesTheSame flag TRUE if all MCs and Values are the same
        '   Otherwise it sets the flag to FALSE.
        ' -------------------------------------------------------
        If mAreAllValuesTheSame Then Exit Sub

        Dim index As Integer
        Select Case mExpectedDataType
            Case ExpectedDataTypeEnum.RealData
                Dim valueReal0, valueReal As TermiteReal
                ' Comparison goes through the typed getters, so null slots compare as null
                ' values rather than as their stored 0. With zero slots, reading index 0
                ' raises an invalid index message.
                valueReal0 = GetValue_Real(0)
                For index = 1 To mIntervalCount - 1
                    valueReal = GetValue_Real(index)
                    If valueReal.Equals(valueReal0) = False Then
                        Exit Sub    'found at least one value that was different than the first
                    End If
                Next
            Case ExpectedDataTypeEnum.IntegerData
                Dim valueInteger0, valueInteger As TermiteInteger
                valueInteger0 = GetValue_Integer(0)
                For index = 1 To mIntervalCount - 1
                    valueInteger = GetValue_Integer(index)
                    If valueInteger.Equals(valueInteger0) = False Then
                        Exit Sub    'found at least one value that was different than the first
                    End If
                Next
            Case ExpectedDataTypeEnum.StringData
                Dim valueString0, valueString As String
                valueString0 = GetValue_String(0)
                For index = 1 To mIntervalCount - 1
                    valueString = GetValue_String(index)
                    If valueString.Equals(valueString0) = False Then
                        Exit Sub    'found at least one value that was different than the first
                    End If
                Next
        End Select

        ' Values are compared first, and MCs only matter when they are kept. Any mismatch
        ' leaves the flag False.
        If IgnoreMCs = False Then
            Dim MC0, MC As MCEnum
            MC0 = GetMC(0)
            For index = 1 To mIntervalCount - 1
                MC = GetMC(index)
                If MC0 <> MC Then
                    Exit Sub    'found at least one MC that was different than the first
                End If
            Next
        End If

        'If we got this far, then all values must be the same
        mAreAllValuesTheSame = True 'declare victory

    End Sub

    '-----------------------------------------------------------------------------
    'Can be used to inhibit changes - Changes to values are not allowed at all.
    ' When an attempt is made to change the DataValueArray, it raises an error. Mainly used
    ' for the RankAllRegions method when I want to be sure the DataValueArray does not
    ' change without setting mIsChangeTrackingEnabled to True - this screws up the
    ' calculated hrly ranks
    Public Property InhibitChanges() As Boolean
        '-----------------------------------------------------------------------------
        <DebuggerStepThrough()> Get
            InhibitChanges = mInhibitChanges
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Boolean)
            mInhibitChanges = Value
        End Set
    End Property


    Public Function IndexForTimestamp(ByVal tstamp As Date) As Integer
        '-----------------------------------------------------------------------------
        If tstamp < mPeriodStart Then
            ' A timestamp before the start gives -1, which every index-based overload treats
            ' as out of range.
            IndexForTimestamp = -1
        Else
            Try
                ' DateDiff counts whole interval units from the start, and integer division by
                ' the interval length turns that count into a slot. For example, with an
                ' hourly type, length 3, a start of 00:00 and a tstamp of 07:00, the result is
                ' 7 \ 3 = 2, so 06:00 through 08:59 all map to slot 2. There is no upper bound
                ' check here: a timestamp past PeriodEnd yields an index of IntervalCount or
                ' more, and each getter or setter rejects that index itself.
                IndexForTimestamp = CInt(DateDiff(mIntervalType, mPeriodStart, tstamp) \ mIntervalLength)
            Catch ex As Exception
                ' DateDiff returns a Long, so CInt can overflow when a long span is measured
                ' in small units, such as seconds over more than about 68 years. The failure
                ' is reported and mapped to -1 like any other bad timestamp.
                Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0005", ex.Message,
                                  "tstamp=" & tstamp, "Start=" & mPeriodStart, "Count=" & mIntervalCount,
                                  "Type=" & mIntervalType.ToString, "Length=" & mIntervalLength, "DVAKey=" & mKey)
                IndexForTimestamp = -1
            End Try
        End If
    End Function


    Public Function TimestampForIndex(ByVal index As Integer) As Date
        ' -----------------------------------------------------------------------------
        If mInitializedOK = False Then Exit Function
        ' An uninitialized array or a bad index returns the default Date, with no message.
        If index < 0 OrElse index > mIntervalCount - 1 Then Exit Function
        ' Index times length units after the start. For example, index 2 with an hourly length
        ' of 3 is 06:00 when the start is 00:00.
        TimestampForIndex = DateAdd(mIntervalType, index * mIntervalLength, mPeriodStart)
    End Function

    '-----------------------------------------------------------------------------
    ' ***%***  Property Group
    '-----------------------------------------------------------------------------

    Public Function GetMC(ByVal index As Integer) As MCEnum
        '-----------------------------------------------------------------------------
        If mInitializedOK = False Then
            ' An array that failed to initialize reads as MC_DarsMalf for every index.
            GetMC = MCEnum.MC_DarsMalf
        Else
            ' When MCs are ignored, no MC array exists, so every index, including an invalid
            ' one, reads as MC_Normal without a message.
            If mIgnoreMCs Then
                GetMC = MCEnum.MC_Normal
            Else
                If index < 0 OrElse index > mIntervalCount - 1 Then
                    Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0006", "Invalid index " & index,
                                      "Length=" & mIntervalCount, "DVAKey=" & mKey)
                    GetMC = MCEnum.MC_DarsMalf
                Else
                    GetMC = mMCs(index)
                End If
            End If
        End If
    End Function


    Public Function GetMC(ByVal tstamp As Date) As MCEnum
        '-----------------------------------------------------------------------------
        GetMC = Me.GetMC(Me.IndexForTimestamp(tstamp))
    End Function


    Public Function GetValue_Integer(ByVal index As Integer) As TermiteInteger
        '-----------------------------------------------------------------------------
        ' Returns an integer value based on an index number. It will attempt to cast from
        ' one type to another if necessary. It can return a non numeric value if it can
        ' not convert the value type correctly.

        If mInitializedOK = False Then
            GetValue_Integer = New TermiteInteger(True)
            Exit Function
        End If
        If index < 0 OrElse index > mIntervalCount - 1 Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0007", "Invalid index " & index,
                              "Length=" & mIntervalCount, "DVAKey=" & mKey)
            GetValue_Integer = New TermiteInteger(True)
            Exit Function
        End If

        Select Case mExpectedDataType
            Case ExpectedDataTypeEnum.IntegerData
                If mIsNonNumeric(index) Then
                    GetValue_Integer = New TermiteInteger(True)
                Else
                    GetValue_Integer = New TermiteInteger(mValues_Integer(index))
                End If
            Case ExpectedDataTypeEnum.RealData
                If mIsNonNumeric(index) Then
                    GetValue_Integer = New TermiteInteger(True)
                Else
                    Try
                        ' CInt rounds halves to even, so 2.5 reads back as 2 and 3.5 as 4. A
                        ' real outside the Integer range throws, is reported, and reads back
                        ' as null.
                        GetValue_Integer = New TermiteInteger(CInt(mValues_Real(index)))
                    Catch ex As Exception
                        Call MessageRaising.RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0009",
                                                         ex.Message, "RealValue=" & mValues_Real(index), "DVAKey=" & mKey)
                        GetValue_Integer = New TermiteInteger(True)
                    End Try
                End If
            Case ExpectedDataTypeEnum.StringData
                Try
                    ' String data has no non-numeric flags, so any text that does not parse as
                    ' a number, under the current culture, reads back as null after a message.
                    GetValue_Integer = New TermiteInteger(CInt(mValues_String(index)))
                Catch ex As Exception
                    Call MessageRaising.RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0011", ex.Message,
                                                     "StringValue=" & mValues_String(index), "DVAKey=" & mKey)
                    GetValue_Integer = New TermiteInteger(True)
                End Try
            Case Else
                GetValue_Integer = New TermiteInteger(True)
        End Select
    End Function

    Public Function GetValue_Integer(ByVal tstamp As Date) As TermiteInteger
        '-----------------------------------------------------------------------------
        GetValue_Integer = Me.GetValue_Integer(Me.IndexForTimestamp(tstamp))
    End Function


    Public Function GetValue_Real(ByVal index As Integer) As TermiteReal
        '-----------------------------------------------------------------------------
        ' Returns a Real value (double) based on the index number. It will attempt to cast from
        ' one type to another if necessary. It can return a non numeric value if it can
        ' not convert the value type correctly.

        If mInitializedOK = False Then
            GetValue_Real = New TermiteReal(True)
            Exit Function
        End If
        If index < 0 OrElse index > mIntervalCount - 1 Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0012", "Invalid index " & index,
                              "Length=" & mIntervalCount, "DVAKey=" & mKey)
            GetValue_Real = New TermiteReal(True)
            Exit Function
        End If

        Select Case mExpectedDataType
            Case ExpectedDataTypeEnum.RealData
                If mIsNonNumeric(index) Then
                    GetValue_Real = New TermiteReal(True)
                Else
                    GetValue_Real = New TermiteReal(mValues_Real(index))
                End If
            Case ExpectedDataTypeEnum.IntegerData
                If mIsNonNumeric(index) Then
                    GetValue_Real = New TermiteReal(True)
                Else
                    GetValue_Real = New TermiteReal(CDbl(mValues_Integer(index)))
                End If
            Case ExpectedDataTypeEnum.StringData
                Try
                    ' String data has no non-numeric flags, so any text that does not parse as
                    ' a number, under the current culture, reads back as null after a message.
                    GetValue_Real = New TermiteReal(CDbl(mValues_String(index)))
                Catch ex As Exception
                    Call MessageRaising.RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0015", ex.Message,
                                                     "StringValue=" & mValues_String(index), "DVAKey=" & mKey)
                    GetValue_Real = New TermiteReal(True)
                End Try
            Case Else
                GetValue_Real = New TermiteReal(True)
        End Select
    End Function

    Public Function GetValue_Real(ByVal tstamp As Date) As TermiteReal
        '-----------------------------------------------------------------------------
        GetValue_Real = Me.GetValue_Real(Me.IndexForTimestamp(tstamp))
    End Function


    Public Function GetValue_String(ByVal index As Integer) As String
        '-----------------------------------------------------------------------------
        ' Returns a string value based on an index number. It will attempt to cast from
        ' one type to another if necessary. It can return an empty string if it can
        ' not convert the value type correctly.
        Dim StringValue As String

        If mInitializedOK = False Then
            GetValue_String = ""
        ElseIf index < 0 OrElse index > mIntervalCount - 1 Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0016", "Invalid index " & index,
                              "Length=" & mIntervalCount, "DVAKey=" & mKey)
            GetValue_String = ""
        Else
            Select Case mExpectedDataType
                Case ExpectedDataTypeEnum.StringData
                    StringValue = mValues_String(index)
                    ' String slots that were never set are Nothing, and they read back as an
                    ' empty string so that callers never get Nothing.
                    If StringValue Is Nothing Then
                        StringValue = ""
                    End If
                    GetValue_String = StringValue
                Case ExpectedDataTypeEnum.RealData
                    If mIsNonNumeric(index) = True Then
                        GetValue_String = ""
                    Else
                        If Me.FormatString Is Nothing Then
                            GetValue_String = mValues_Real(index).ToString()
                        Else
                            ' The format string is a standard .NET numeric format, e.g.
                            ' "0.000" turns 2.5 into "2.500".
                            GetValue_String = mValues_Real(index).ToString(Me.FormatString)
                        End If
                    End If
                Case ExpectedDataTypeEnum.IntegerData
                    If mIsNonNumeric(index) Then
                        GetValue_String = ""
                    Else
                        If Me.FormatString Is Nothing Then
                            GetValue_String = mValues_Integer(index).ToString()
                        Else
                            GetValue_String = mValues_Integer(index).ToString(Me.FormatString)
                        End If
                    End If
                Case Else
                    GetValue_String = ""
            End Select
        End If
    End Function

    Public Function GetValue_String(ByVal tstamp As Date) As String
        '-----------------------------------------------------------------------------
        ' Calculate the index for the specified timestamp and return the string value for
        ' that index.
        GetValue_String = Me.GetValue_String(Me.IndexForTimestamp(tstamp))
    End Function

    '-----------------------------------------------------------------------------
    ' ***%***  Property Group
    '-----------------------------------------------------------------------------

    Public ReadOnly Property IsChangeTrackingEnabled() As Boolean
        '-----------------------------------------------------------------------------
        ' Whether its possible to keep track of values and MC's that have changed
        ' ResetIsChange ), by default change tracking is off.
        <DebuggerStepThrough()> Get
            IsChangeTrackingEnabled = mIsChangeTrackingEnabled
        End Get
    End Property


    ' -----------------------------------------------------------------------------
    ' ***%***  SetValue Property Group
    ' -----------------------------------------------------------------------------

    Public Sub SetAllMCs(ByVal newMC As MCEnum)
        '-----------------------------------------------------------------------------
        Dim index As Integer

        If mInhibitChanges = True Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0056",
                              "SetAllMCs called while InhibitChanges=True.", "Key=" & mKey)
        End If

        If mInitializedOK = False Then
            Exit Sub
        End If

        If mIgnoreMCs Then Exit Sub 'Just ignore the MCs

        ' The loop runs over the array's own bounds, which are 0 to mIntervalCount - 1, the
        ' same as the value arrays.
        For index = mMCs.GetLowerBound(0) To mMCs.GetUpperBound(0)
            mMCs(index) = newMC
        Next
        Call InitChangeVariables()
        ' Every slot is flagged, even where the new MC equals the old one.
        If mIsChangeTrackingEnabled = True Then
            'Assume an MC is different than the current value, so just turn it on
            For index = mMCs.GetLowerBound(0) To mMCs.GetUpperBound(0)
                mChangeFlags(index) = mChangeFlags(index) Or ChangeFlags.MCChanged
            Next
        End If
    End Sub

    '-----------------------------------------------------------------------------
    Public Sub SetMC(ByVal index As Integer, ByVal newMC As MCEnum)
        '-----------------------------------------------------------------------------

        If mInhibitChanges = True Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0057",
                              "SetMC called while InhibitChanges=True.", "Key=" & mKey)
        End If

        If mInitializedOK = False Then
            Exit Sub
        End If

        If mIgnoreMCs Then Exit Sub 'Just ignore the MCs

        If index < 0 OrElse index > mIntervalCount - 1 Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0019", "Invalid index " & index,
                              "Length=" & mIntervalCount, "DVAKey=" & mKey)
            Exit Sub
        End If

        mMCs(index) = newMC

        Call InitChangeVariables()
        'Assume an MC is different than the current value, so just turn it on
        If mIsChangeTrackingEnabled = True Then mChangeFlags(index) = mChangeFlags(index) Or ChangeFlags.MCChanged
    End Sub

    Public Sub SetMC(ByVal tstamp As Date, ByVal newMC As MCEnum)
        '-----------------------------------------------------------------------------
        Call Me.SetMC(Me.IndexForTimestamp(tstamp), newMC)  'calculate the index and call the original method
    End Sub

    Public Sub SetAllValuesToNull()
        '-----------------------------------------------------------------------------

        Dim i As Integer

        If mInhibitChanges = True Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0058",
                              "SetAllValuesToNull called while InhibitChanges=True.", "Key=" & mKey)
        End If

        If mInitializedOK = False Then
            Exit Sub
        End If

        Select Case mExpectedDataType
            Case ExpectedDataTypeEnum.RealData
                For i = 0 To mIntervalCount - 1
                    mValues_Real(i) = 0.0
                    ' A null real or integer slot always holds 0 together with its non-numeric
                    ' flag. Every setter keeps that pairing.
                    mIsNonNumeric(i) = True 'Mark all values as "Non-Numeric"
                Next
            Case ExpectedDataTypeEnum.IntegerData
                For i = 0 To mIntervalCount - 1
                    mValues_Integer(i) = 0
                    mIsNonNumeric(i) = True 'Mark all values as "Non-Numeric"
                Next
            Case ExpectedDataTypeEnum.StringData
                For i = 0 To mIntervalCount - 1
                    ' String data has no non-numeric flags, so null is stored as an empty
                    ' string.
                    mValues_String(i) = ""
                Next
        End Select
        Call InitChangeVariables()
        ' Every slot is flagged as changed. The constructor clears these flags straight after
        ' when it fills with nulls.
        If mIsChangeTrackingEnabled Then
            For i = 0 To mIntervalCount - 1
                mChangeFlags(i) = mChangeFlags(i) Or ChangeFlags.ValueChanged
            Next
        End If
        mAreAllValuesTheSame = True 'Set to true because all values are the same (all nulls)
    End Sub

    Public Sub SetAllValues(ByVal newValue As TermiteInteger)
        '-----------------------------------------------------------------------------

        Dim i As Integer

        If mInhibitChanges = True Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0059",
                              "SetAllValues called while InhibitChanges=True.", "Key=" & mKey)
        End If

        If mInitializedOK = False Then
            Exit Sub
        End If

        InitChangeVariables()
        Select Case mExpectedDataType
            Case ExpectedDataTypeEnum.IntegerData
                For i = 0 To mIntervalCount - 1
                    If newValue.IsNull Then
                        mValues_Integer(i) = 0
                        mIsNonNumeric(i) = True
                    Else
                        mValues_Integer(i) = newValue.Value
                        mIsNonNumeric(i) = False
                    End If
                    If mIsChangeTrackingEnabled Then mChangeFlags(i) = mChangeFlags(i) Or ChangeFlags.ValueChanged
                Next
            ' Facilitates casting into real from integer
            Case ExpectedDataTypeEnum.RealData
                ' The other-type cases hand off to the overload for the stored type. That
                ' overload handles its own type directly, so the chain ends after one hop. It
                ' also sets the change flags, so they are not set again here.
                Dim valueTerReal As TermiteReal
                If newValue.IsNull Then
                    valueTerReal = New TermiteReal(True)
                Else
                    valueTerReal = New TermiteReal(CDbl(newValue.Value))
                End If

                ' That overload also sets mAreAllValuesTheSame. It is set again below with the
                ' same result.
                Call Me.SetAllValues(valueTerReal) ' calls SetAllValues(TermiteReal)
            ' Facilitates casting into string from integer
            Case ExpectedDataTypeEnum.StringData
                Dim valueString As String
                If newValue.IsNull Then
                    valueString = ""
                Else
                    valueString = newValue.ToString
                End If

                Call Me.SetAllValues(valueString) ' calls SetAllValues(String)
        End Select
        mAreAllValuesTheSame = True 'Set to true because all values are the same
    End Sub

    ' This sub was added to minimize the use of "null" in BREEZE code
    Public Sub SetAllValues(ByVal newValue As Integer)
        '-----------------------------------------------------------------------------
        Call Me.SetAllValues(New TermiteInteger(newValue))
    End Sub


    Public Sub SetValue(ByVal index As Integer, ByVal newValue As TermiteInteger)
        '-----------------------------------------------------------------------------

        If mInhibitChanges = True Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0060",
                              "SetValue called while InhibitChanges=True.", "Key=" & mKey)
        End If

        If mInitializedOK = False Then
            Exit Sub
        End If

        ' Exit if the index is invalid
        If index < 0 OrElse index > mIntervalCount - 1 Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0020", "Invalid index " & index,
                              "Length=" & mIntervalCount, "DVAKey=" & mKey)
            Exit Sub
        End If

        Select Case mExpectedDataType
            Case ExpectedDataTypeEnum.IntegerData
                If newValue.IsNull Then
                    mValues_Integer(index) = 0
                    mIsNonNumeric(index) = True
                Else
                    mValues_Integer(index) = newValue.Value
                    mIsNonNumeric(index) = False
                End If
            Case ExpectedDataTypeEnum.RealData
                If newValue.IsNull Then
                    mValues_Real(index) = 0.0
                    mIsNonNumeric(index) = True
                Else
                    mValues_Real(index) = newValue.Value
                    mIsNonNumeric(index) = False
                End If
            Case ExpectedDataTypeEnum.StringData
                If newValue.IsNull Then
                    mValues_String(index) = ""
                Else
                    mValues_String(index) = newValue.ToString
                End If
            Case Else   ' prevent multiple returns from function
                Exit Sub
        End Select
        InitChangeVariables()
        If mIsChangeTrackingEnabled = True Then mChangeFlags(index) = mChangeFlags(index) Or ChangeFlags.ValueChanged
        ' Any single write clears the flag, even if the new value matches the others.
        ' RecheckAreAllValuesTheSameProperty can set it back.
        mAreAllValuesTheSame = False
    End Sub

    Public Sub SetValue(ByVal tstamp As Date, ByVal newValue As TermiteInteger)
        '-----------------------------------------------------------------------------
        Call Me.SetValue(Me.IndexForTimestamp(tstamp), newValue) 'calculate the index and call the original method
    End Sub

    ' This sub was added to minimize the use of "null" in BREEZE code
    Public Sub SetValue(ByVal index As Integer, ByVal newValue As Integer)
        '-----------------------------------------------------------------------------
        Call Me.SetValue(index, New TermiteInteger(newValue))
    End Sub

    ' This sub was added to minimize the use of "null" in BREEZE code
    Public Sub SetValue(ByVal tstamp As Date, ByVal newValue As Integer)
        '-----------------------------------------------------------------------------
        Call Me.SetValue(Me.IndexForTimestamp(tstamp), New TermiteInteger(newValue))
    End Sub


    Public Sub SetAllValues(ByVal newValue As TermiteReal)
        '-----------------------------------------------------------------------------

        Dim i As Integer

        If mInhibitChanges = True Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0061",
                              "SetAllValues called while InhibitChanges=True.", "Key=" & mKey)
        End If

        If Me.mInitializedOK = False Then
            Exit Sub
        End If

        InitChangeVariables()
        Select Case mExpectedDataType
            Case ExpectedDataTypeEnum.RealData
                For i = 0 To mIntervalCount - 1
                    If newValue.IsNull Then
                        mValues_Real(i) = 0.0
                        mIsNonNumeric(i) = True
                    Else
                        mValues_Real(i) = newValue.Value
                        mIsNonNumeric(i) = False
                    End If
                    If mIsChangeTrackingEnabled Then mChangeFlags(i) = mChangeFlags(i) Or ChangeFlags.ValueChanged
                Next
            Case ExpectedDataTypeEnum.IntegerData
                ' Facilitates casting into integer from real
                Dim valueInteger As TermiteInteger
                If newValue.IsNull Then
                    valueInteger = New TermiteInteger(True)
                Else
                    Try
                        valueInteger = New TermiteInteger(CInt(newValue.Value))
                    Catch ex As Exception
                        Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0023", ex.Message,
                                          "NewValue=" & newValue.ToString, "DVAKey=" & mKey)
                        valueInteger = New TermiteInteger(True)
                    End Try
                End If

                ' Converted once, so a real outside the Integer range makes every slot null,
                ' with a single message.
                Call Me.SetAllValues(valueInteger) ' calls SetAllValues(TermiteInteger)
            Case ExpectedDataTypeEnum.StringData
                ' Facilitates casting into string from real
                Dim valueString As String
                If newValue.IsNull Then
                    valueString = ""
                Else
                    valueString = newValue.ToString
                End If

                Call Me.SetAllValues(valueString) ' calls SetAllValues(String)
        End Select
        ' Every slot now holds the same value. MCs are left as they were, so this flag relies
        ' on the MCs already matching.
        mAreAllValuesTheSame = True 'Set to true because all (non-missing) values are the same
    End Sub

    ' This sub was added to minimize the use of "null" in BREEZE code
    Public Sub SetAllValues(ByVal newValue As Double)
        '-----------------------------------------------------------------------------
        Call Me.SetAllValues(New TermiteReal(newValue))
    End Sub

    '-----------------------------------------------------------------------------
    Public Sub SetValues(ByVal firstTStamp As Date, ByVal lastTStamp As Date, ByVal newValue As Integer)
        '-----------------------------------------------------------------------------
        Call Me.SetValues(firstTStamp, lastTStamp, New TermiteInteger(newValue))
    End Sub

    '-----------------------------------------------------------------------------
    Public Sub SetValues(ByVal firstTStamp As Date, ByVal lastTStamp As Date, ByVal newValue As TermiteInteger)
        '-----------------------------------------------------------------------------

        Dim tempIndex As Integer
        Dim firstIndex As Integer
        Dim lastIndex As Integer
        Dim i As Integer

        If mInhibitChanges = True Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0062",
                              "SetValues called while InhibitChanges=True.", "Key=" & mKey)
        End If

        If Me.mInitializedOK = False Then
            Exit Sub
        End If

        firstIndex = IndexForTimestamp(firstTStamp)
        lastIndex = IndexForTimestamp(lastTStamp)

        ' The two ends may be passed in either order. For example, on an hourly series
        ' starting at 00:00, 05:00 and 02:00 give indexes 5 and 2, which swap to fill slots 2
        ' through 5 inclusive.
        If firstIndex > lastIndex Then   'allow submission of last hour first
            tempIndex = firstIndex
            firstIndex = lastIndex
            lastIndex = tempIndex
        End If

        ' If either end is outside the series, nothing is written. The range is not clipped to
        ' the slots that do exist.
        If firstIndex < 0 Or lastIndex > mIntervalCount - 1 Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0049", "Invalid index",
                              "Length=" & mIntervalCount, "FirstIndex=" & firstIndex, "LastIndex=" & lastIndex,
                              "DVAKey=" & mKey)
            Exit Sub
        End If

        Select Case mExpectedDataType
            Case ExpectedDataTypeEnum.IntegerData
                If newValue.IsNull Then
                    For i = firstIndex To lastIndex
                        mValues_Integer(i) = 0
                        mIsNonNumeric(i) = True
                    Next
                Else
                    For i = firstIndex To lastIndex
                        mValues_Integer(i) = newValue.Value
                        mIsNonNumeric(i) = False
                    Next
                End If
            Case ExpectedDataTypeEnum.RealData
                If newValue.IsNull Then
                    For i = firstIndex To lastIndex
                        mValues_Real(i) = 0.0
                        mIsNonNumeric(i) = True
                    Next
                Else
                    For i = firstIndex To lastIndex
                        mValues_Real(i) = newValue.Value
                        mIsNonNumeric(i) = False
                    Next
                End If
            Case ExpectedDataTypeEnum.StringData
                If newValue.IsNull Then
                    For i = firstIndex To lastIndex
                        mValues_String(i) = ""
                    Next
                Else
                    For i = firstIndex To lastIndex
                        mValues_String(i) = newValue.ToString
                    Next
                End If
            Case Else   ' avoid multiple exits from function
                Exit Sub
        End Select
        InitChangeVariables()
        If mIsChangeTrackingEnabled Then
            For i = firstIndex To lastIndex
                mChangeFlags(i) = mChangeFlags(i) Or ChangeFlags.ValueChanged
            Next
        End If
        ' Any range write clears the flag, even if the range covers every slot with the same
        ' value.
        mAreAllValuesTheSame = False
    End Sub

    '-----------------------------------------------------------------------------
    Public Sub SetValues(ByVal firstTStamp As Date, ByVal lastTStamp As Date, ByVal newValue As Double)
        '-----------------------------------------------------------------------------
        Call Me.SetValues(firstTStamp, lastTStamp, New TermiteReal(newValue))
    End Sub

    Public Sub SetValues(ByVal firstTStamp As Date, ByVal lastTStamp As Date, ByVal newValue As TermiteReal)
        '-----------------------------------------------------------------------------

        Dim tempIndex As Integer
        Dim firstIndex As Integer
        Dim lastIndex As Integer
        Dim i As Integer
        Dim newIsNonNumeric As Boolean
        Dim newValueInteger As Integer

        If mInhibitChanges = True Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0063",
                              "SetValues called while InhibitChanges=True.", "Key=" & mKey)
        End If

        If Me.mInitializedOK = False Then
            Exit Sub
        End If

        firstIndex = IndexForTimestamp(firstTStamp)
        lastIndex = IndexForTimestamp(lastTStamp)

        If firstIndex > lastIndex Then   'allow submission of last hour first
            tempIndex = firstIndex
            firstIndex = lastIndex
            lastIndex = tempIndex
        End If

        If firstIndex < 0 Or lastIndex > mIntervalCount - 1 Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0048", "Invalid index",
                              "Length=" & mIntervalCount, "FirstIndex=" & firstIndex,
                              "LastIndex=" & lastIndex, "DVAKey=" & mKey)
            Exit Sub
        End If

        Select Case mExpectedDataType
            Case ExpectedDataTypeEnum.RealData
                If newValue.IsNull Then
                    For i = firstIndex To lastIndex
                        mValues_Real(i) = 0.0
                        mIsNonNumeric(i) = True
                    Next
                Else
                    For i = firstIndex To lastIndex
                        mValues_Real(i) = newValue.Value
                        mIsNonNumeric(i) = False
                    Next
                End If
            Case ExpectedDataTypeEnum.IntegerData
                If newValue.IsNull Then
                    For i = firstIndex To lastIndex
                        mValues_Integer(i) = 0
                        mIsNonNumeric(i) = True
                    Next
                Else
                    ' The conversion happens once, before the loop. On overflow, every slot in
                    ' the range becomes null and only one message is raised.
                    Try
                        ' CInt rounds halves to even, so 2.5 is stored as 2 and 3.5 as 4.
                        newValueInteger = CInt(newValue.Value)
                        newIsNonNumeric = False
                    Catch ex As Exception
                        Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0050", ex.Message,
                                          "NewValue=" & newValue.ToString, "DVAKey=" & mKey)
                        newValueInteger = 0
                        newIsNonNumeric = True
                    End Try
                    For i = firstIndex To lastIndex
                        mValues_Integer(i) = newValueInteger
                        mIsNonNumeric(i) = newIsNonNumeric
                    Next
                End If
            Case ExpectedDataTypeEnum.StringData
                If newValue.IsNull Then
                    For i = firstIndex To lastIndex
                        mValues_String(i) = ""
                    Next
                Else
                    For i = firstIndex To lastIndex
                        mValues_String(i) = newValue.ToString
                    Next
                End If
            Case Else   ' to avoid multiple returns
                Exit Sub
        End Select
        InitChangeVariables()
        If mIsChangeTrackingEnabled Then
            For i = firstIndex To lastIndex
                mChangeFlags(i) = mChangeFlags(i) Or ChangeFlags.ValueChanged
            Next
        End If
        mAreAllValuesTheSame = False
    End Sub

    Public Sub SetValues(ByVal firstTStamp As Date, ByVal lastTStamp As Date, ByVal newValue As String)
        ' -----------------------------------------------------------------------------

        Dim tempIndex As Integer
        Dim firstIndex As Integer
        Dim lastIndex As Integer
        Dim i As Integer
        Dim valueTerReal As TermiteReal
        Dim valueTerInteger As TermiteInteger
        Dim newValueDouble As Double
        Dim newValueInteger As Integer

        If mInhibitChanges = True Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0064",
                              "SetValues called while InhibitChanges=True.", "Key=" & mKey)
        End If

        If Me.mInitializedOK = False Then
            Exit Sub
        End If

        If newValue Is Nothing Then newValue = ""

        firstIndex = IndexForTimestamp(firstTStamp)
        lastIndex = IndexForTimestamp(lastTStamp)

        If firstIndex > lastIndex Then   'allow submission of last hour first
            tempIndex = firstIndex
            firstIndex = lastIndex
            lastIndex = tempIndex
        End If

        If firstIndex < 0 Or lastIndex > mIntervalCount - 1 Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0052", "Invalid index",
                              "Length=" & mIntervalCount, "FirstIndex=" & firstIndex,
                              "LastIndex=" & lastIndex, "DVAKey=" & mKey)
            Exit Sub
        End If

        Select Case Me.mExpectedDataType
            Case ExpectedDataTypeEnum.StringData
                For i = firstIndex To lastIndex
                    mValues_String(i) = newValue
                Next
            ' The parsed value goes through the typed overload, which recomputes the same
            ' indexes and sets its own change flags. Setting the flags again below has no
            ' extra effect, because OR is idempotent.
            Case ExpectedDataTypeEnum.RealData
                Try
                    newValueDouble = CDbl(newValue)
                    valueTerReal = New TermiteReal(newValueDouble)
                    Call Me.SetValues(firstTStamp, lastTStamp, valueTerReal)
                Catch ex As Exception
                    Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0053", ex.Message,
                                      "NewValue=" & newValue.ToString, "DVAKey=" & mKey)
                    ' A string that does not parse writes null over the whole range, so the
                    ' old values there are not kept.
                    valueTerReal = New TermiteReal(True)
                    Call Me.SetValues(firstTStamp, lastTStamp, valueTerReal)
                End Try
            Case ExpectedDataTypeEnum.IntegerData
                Try
                    newValueInteger = CInt(newValue)
                    valueTerInteger = New TermiteInteger(newValueInteger)
                    Call Me.SetValues(firstTStamp, lastTStamp, valueTerInteger)
                Catch ex As Exception
                    Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0054", ex.Message,
                                      "NewValue=" & newValue.ToString, "DVAKey=" & mKey)
                    valueTerInteger = New TermiteInteger(True)
                    Call Me.SetValues(firstTStamp, lastTStamp, valueTerInteger)
                End Try
            Case Else
                Exit Sub
        End Select
        InitChangeVariables()
        If mIsChangeTrackingEnabled Then
            For i = firstIndex To lastIndex
                mChangeFlags(i) = mChangeFlags(i) Or ChangeFlags.ValueChanged
            Next
        End If
        mAreAllValuesTheSame = False
    End Sub


    Public Sub SetValue(ByVal index As Integer, ByVal newValue As TermiteReal)
        '-----------------------------------------------------------------------------

        If mInhibitChanges = True Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0065",
                              "SetValue called while InhibitChanges=True.", "Key=" & mKey)
        End If

        If mInitializedOK = False Then
            Exit Sub
        End If
        If index < 0 OrElse index > mIntervalCount - 1 Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0024", "Invalid index " & index,
                              "Length=" & mIntervalCount, "DVAKey=" & mKey)
            Exit Sub
        End If

        Select Case mExpectedDataType
            Case ExpectedDataTypeEnum.RealData
                If newValue.IsNull Then
                    mValues_Real(index) = 0.0
                    mIsNonNumeric(index) = True
                Else
                    mValues_Real(index) = newValue.Value
                    mIsNonNumeric(index) = False
                End If
            Case ExpectedDataTypeEnum.IntegerData
                If newValue.IsNull Then
                    mValues_Integer(index) = 0
                    mIsNonNumeric(index) = True
                Else
                    Try
                        ' CInt rounds halves to even, so 2.5 is stored as 2 and 3.5 as 4. A
                        ' value outside the Integer range becomes null.
                        mValues_Integer(index) = CInt(newValue.Value)
                        mIsNonNumeric(index) = False
                    Catch ex As Exception
                        Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0026", ex.Message,
                                          "NewValue=" & newValue.ToString, "DVAKey=" & mKey)
                        mValues_Integer(index) = 0
                        mIsNonNumeric(index) = True
                    End Try
                End If
            Case ExpectedDataTypeEnum.StringData
                If newValue.IsNull Then
                    mValues_String(index) = ""
                Else
                    mValues_String(index) = newValue.ToString
                End If
            Case Else   ' prevent multiple returns
                Exit Sub
        End Select
        Call InitChangeVariables()
        If mIsChangeTrackingEnabled Then mChangeFlags(index) = mChangeFlags(index) Or ChangeFlags.ValueChanged
        mAreAllValuesTheSame = False
    End Sub

    Public Sub SetValue(ByVal tstamp As Date, ByVal newValue As TermiteReal)
        '-----------------------------------------------------------------------------
        Call Me.SetValue(Me.IndexForTimestamp(tstamp), newValue) 'calculate the index and call the original method
    End Sub

    '-----------------------------------------------------------------------------
    ' This sub was added to minimize the use of "null" in BREEZE code
    Public Sub SetValue(ByVal index As Integer, ByVal newValue As Double)
        '-----------------------------------------------------------------------------
        Call Me.SetValue(index, New TermiteReal(newValue))
    End Sub

    ' This sub was added to minimize the use of "null" in BREEZE code
    Public Sub SetValue(ByVal tstamp As Date, ByVal newValue As Double)
        '-----------------------------------------------------------------------------
        Call Me.SetValue(Me.IndexForTimestamp(tstamp), New TermiteReal(newValue))
    End Sub

    Public Sub SetAllValues(ByVal newValue As String)
        ' -----------------------------------------------------------------------------
        Dim i As Integer
        Dim newValueDouble As TermiteReal
        Dim newValueInteger As TermiteInteger

        If mInhibitChanges = True Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0066",
                              "SetAllValues called while InhibitChanges=True.", "Key=" & mKey)
        End If

        If mInitializedOK = False Then
            Exit Sub
        End If
        If newValue Is Nothing Then newValue = ""

        Call InitChangeVariables()
        Select Case mExpectedDataType
            Case ExpectedDataTypeEnum.StringData
                For i = 0 To mIntervalCount - 1
                    mValues_String(i) = newValue
                    If mIsChangeTrackingEnabled Then mChangeFlags(i) = mChangeFlags(i) Or ChangeFlags.ValueChanged
                Next
            Case ExpectedDataTypeEnum.RealData
                Try
                    newValueDouble = New TermiteReal(CDbl(newValue))
                Catch ex As Exception
                    Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0028", ex.Message,
                                      "NewValue=" & newValue, "DVAKey=" & mKey)
                    newValueDouble = New TermiteReal(True)
                End Try
                ' A string that does not parse makes every slot null.
                Call Me.SetAllValues(newValueDouble) ' calls SetAllValues(TermiteReal)
            Case ExpectedDataTypeEnum.IntegerData
                Try
                    newValueInteger = New TermiteInteger(CInt(newValue))
                Catch ex As Exception
                    Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0029", ex.Message,
                                      "NewValue=" & newValue, "DVAKey=" & mKey)
                    newValueInteger = New TermiteInteger(True)
                End Try
                Call Me.SetAllValues(newValueInteger) ' calls SetAllValues(TermiteInteger)
        End Select
        mAreAllValuesTheSame = True 'Set to true because all values are the same
    End Sub

    '-----------------------------------------------------------------------------
    Public Sub SetValue(ByVal index As Integer, ByVal newValue As String)
        '-----------------------------------------------------------------------------

        If mInhibitChanges = True Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0067",
                              "SetValue called while InhibitChanges=True.", "Key=" & mKey)
        End If

        If mInitializedOK = False Then
            Exit Sub
        End If
        If newValue Is Nothing Then newValue = ""
        If index < 0 OrElse index > mIntervalCount - 1 Then
            Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0030", "Invalid index " & index,
                              "Length=" & mIntervalCount, "DVAKey=" & mKey)
            Exit Sub
        End If

        Select Case mExpectedDataType
            Case ExpectedDataTypeEnum.StringData
                mValues_String(index) = newValue
            Case ExpectedDataTypeEnum.RealData
                Try
                    mValues_Real(index) = CDbl(newValue)
                    mIsNonNumeric(index) = False
                Catch ex As Exception
                    Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0032", ex.Message,
                                      "NewValue=" & newValue.ToString, "DVAKey=" & mKey)
                    ' A failed parse overwrites the slot with null instead of leaving the
                    ' previous value.
                    mValues_Real(index) = 0.0
                    mIsNonNumeric(index) = True
                End Try
            Case ExpectedDataTypeEnum.IntegerData
                Try
                    mValues_Integer(index) = CInt(newValue)
                    mIsNonNumeric(index) = False
                Catch ex As Exception
                    Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0034", ex.Message,
                                      "NewValue=" & newValue.ToString, "DVAKey=" & mKey)
                    ' A failed parse overwrites the slot with null instead of leaving the
                    ' previous value.
                    mValues_Integer(index) = 0
                    mIsNonNumeric(index) = True
                End Try
            Case Else   ' to avoid multiple exits from function
                Exit Sub
        End Select
        Call InitChangeVariables()
        If mIsChangeTrackingEnabled Then mChangeFlags(index) = mChangeFlags(index) Or ChangeFlags.ValueChanged
        mAreAllValuesTheSame = False
    End Sub

    Public Sub SetValue(ByVal tstamp As Date, ByVal newValue As String)
        '-----------------------------------------------------------------------------
        Call Me.SetValue(Me.IndexForTimestamp(tstamp), newValue) 'calculate the index and call the original method
    End Sub

    '-----------------------------------------------------------------------------
    ' ***%***  Function Functional Group
    '-----------------------------------------------------------------------------

    Public Function AreAllValuesNullOrZero() As Boolean
        ' This function is useful for skipping those cases when we sum data value array
        ' for components values of zero. It can save us a lot of time it we
        ' know that a data value array will be all zeros. Therefore, the sum would be zero
        ' and their is no need to create the array or sum it. For time-series old functions
        ' we won't use this function, however we will use it on data-value arrays
        ' for both outputs and input arrays, and for both "regular" and "irregular"
        ' time series.
        Dim index As Integer
        Dim valueString As String
        Dim valueTerInteger As TermiteInteger
        Dim valueTerReal As TermiteReal

        If mInitializedOK = False Then
            ' An array that failed to initialize counts as all null, so callers skip it.
            AreAllValuesNullOrZero = True
            Exit Function
        End If

        Select Case mExpectedDataType
            Case ExpectedDataTypeEnum.RealData
                ' If all values are the same and none of his values are zero, then exit this function
                ' without even checking each value.
                If AreAllValuesTheSame Then
                    valueTerReal = GetValue_Real(0)
                    AreAllValuesNullOrZero = valueTerReal.IsNullOrZero
                    Exit Function
                Else
                    ' Loop through all interval in this data value array
                    For index = 0 To IntervalCount - 1
                        ' if there is a value that's not zero or null, then exit this function
                        valueTerReal = GetValue_Real(index)
                        If valueTerReal.IsNullOrZero = False Then
                            AreAllValuesNullOrZero = False
                            Exit Function
                        End If
                    Next
                    ' if get to this point every value was null or zero - so we can time skip this value
                    AreAllValuesNullOrZero = True
                End If

            Case ExpectedDataTypeEnum.IntegerData
                ' If all values are the same and none of his values are zero, then exit this function
                ' without even checking each value.

                If AreAllValuesTheSame Then
                    valueTerInteger = GetValue_Integer(0)
                    AreAllValuesNullOrZero = valueTerInteger.IsNullOrZero
                    Exit Function
                Else
                    ' Loop through all interval in this data value array
                    For index = 0 To IntervalCount - 1
                        ' if there is a value that's not zero or null, then exit this function
                        valueTerInteger = GetValue_Integer(index)
                        If valueTerInteger.IsNullOrZero = False Then
                            AreAllValuesNullOrZero = False
                            Exit Function
                        End If
                    Next
                    ' if get to this point every value was null or zero - so we can time skip this value
                    AreAllValuesNullOrZero = True
                End If

            Case ExpectedDataTypeEnum.StringData
                If AreAllValuesTheSame Then
                    valueString = GetValue_String(0)

                    ' Return false if there is at least 1 string that's not Null or blank
                    AreAllValuesNullOrZero = StringRoutines.IsStringNZ(valueString)
                    Exit Function
                Else
                    ' Loop through all intervals in this sting datavalue array
                    For index = 0 To IntervalCount - 1
                        valueString = GetValue_String(index)

                        ' Return fale at soon as there is at leas 1 string that's not Null or blank
                        If StringRoutines.IsStringNZ(valueString) = False Then
                            AreAllValuesNullOrZero = False
                            Exit Function
                        End If
                    Next

                    ' If we get to this point there was no string that's not Null or blank,
                    ' so return true
                    AreAllValuesNullOrZero = True
                End If

            Case Else
                AreAllValuesNullOrZero = False

        End Select
    End Function


    ''' <summary>
    ''' Allocation happens once per cycle: only the first change after construction or after
    ''' ClearAllChangeFlags reallocates the array. Later calls do nothing, so every setter can
    ''' call this before touching mChangeFlags. The new array holds the enum's zero value in
    ''' every slot.
    ''' </summary>
    Private Sub InitChangeVariables()
        '---------------------------------------------------------------------------
        'Init Change variables
        'Called whenever a value is changed in the DVA to init change flags. This is not
        ' done in the constructor because when a very large ts is created, it can take
        ' too long to init all these values in the mChangeFlags array
        If mChangesMade = False And mIsChangeTrackingEnabled Then
            mChangesMade = True         'Turn on flag for changes
            ReDim mChangeFlags(mIntervalCount - 1)
        End If
    End Sub

    '----------------------------------------------------------------------------
    ' ***%***  Function Functional Group
    '----------------------------------------------------------------------------
    ' Change Information Subroutines
    '
    ' The functional groups (*%*) appear as collapsible nodes in the Code Outlining
    ' window in Visual Basic under View.
    Default Public ReadOnly Property IsChanged(ByVal index As Integer) As ChangeFlags
        Get
            '----------------------------------------------------------------------------
            If mInitializedOK = False Then
                IsChanged = ChangeFlags.NotChanged
            Else
                ' Checking this before the index avoids touching mChangeFlags while it is
                ' Nothing. It also means a bad index gives no message while there are no
                ' changes.
                If mChangesMade = False Then
                    IsChanged = ChangeFlags.NotChanged
                Else
                    If index < 0 OrElse index > mIntervalCount - 1 Then
                        Call RaiseMessage(MessageCategoryEnum.UnexpectedError, "TGL-0035", "Invalid index " & index,
                                          "Length=" & mIntervalCount, "DVAKey=" & mKey)
                        IsChanged = ChangeFlags.NotChanged
                    Else
                        IsChanged = mChangeFlags(index)
                    End If
                End If
            End If
        End Get
    End Property

    Default Public ReadOnly Property IsChanged(ByVal tstamp As Date) As ChangeFlags
        '----------------------------------------------------------------------------
        Get
            IsChanged = Me.IsChanged(Me.IndexForTimestamp(tstamp))
        End Get
    End Property


    Public Sub ClearAllChangeFlags()
        '----------------------------------------------------------------------------
        'This function does not change the change variables if they were empty or were
        ' destroyed. This results in wasted cpu for numerous calls to ClearAllChangeFlags.
        ' Its better to just destroy the change variables because they are empty and they
        ' are just re-created anyway when the first value is changed in the array.

        mChangesMade = False            'Turn off flag for changes
        ' After this, IsChanged returns NotChanged for every index without checking the index,
        ' until the next change reallocates the array.
        mChangeFlags = Nothing           'Destroy the array
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        '-----------------------------------------------------------------------------
        Return Clone(Key)
    End Function

    '-----------------------------------------------------------------------------
    Public Function Clone(ByVal newKey As String) As DataValueArray
        '-----------------------------------------------------------------------------
        ' Tests for null or empty changes, array storage is only allocated when
        ' changes occur.

        Clone = New DataValueArray(mDataSource, mPeriodStart, mIntervalCount, mIntervalType, mIntervalLength,
                                   mExpectedDataType, mIgnoreMCs, newKey, mIsChangeTrackingEnabled)
        Clone.FormatString = mFormatString

        ' Copy flag that indicates whether values and MCs are the same.
        Clone.mAreAllValuesTheSame = mAreAllValuesTheSame

        ' mMCs exists only when MCs are kept. The clone gets its own array rather than a
        ' shared reference, so later SetMC calls on either object do not affect the other.
        If Not (mMCs Is Nothing) Then Clone.mMCs = CType(mMCs.Clone, MCEnum())

        ' Only the array for the stored type was allocated, in both this object and the clone,
        ' so the Nothing checks pick exactly one value array to copy.
        If Not (mValues_Integer Is Nothing) Then _
            System.Array.Copy(mValues_Integer, Clone.mValues_Integer, mIntervalCount)

        If Not (mValues_Real Is Nothing) Then _
            System.Array.Copy(mValues_Real, Clone.mValues_Real, mIntervalCount)

        If Not (mValues_String Is Nothing) Then _
            System.Array.Copy(mValues_String, Clone.mValues_String, mIntervalCount)

        If Not (mIsNonNumeric Is Nothing) Then _
            System.Array.Copy(mIsNonNumeric, Clone.mIsNonNumeric, mIntervalCount)

        ' Copy change array if changes have been made.
        If Not (mChangeFlags Is Nothing) Then
            Diagnostics.Debug.Assert(mChangesMade = True, "[TGL-0070]")

            ' Initializes change array
            Clone.InitChangeVariables()

            ' Copy contents of change array from current object.
            System.Array.Copy(Me.mChangeFlags, Clone.mChangeFlags, mIntervalCount)
        End If

        ' Copy the inhibit-changes setting to the clone
        Clone.InhibitChanges = Me.InhibitChanges

    End Function

    ''' <summary>
    ''' An integer source is cloned as is. Any other type is converted slot by slot below.
    ''' </summary>
    Public Function CloneToInteger(ByVal newKey As String) As DataValueArray
        'if it is an integer dva, call clone and return
        If Me.ExpectedDataType = ExpectedDataTypeEnum.IntegerData Then Return Clone(newKey)

        ' No initializeToNull here, so every slot starts as numeric 0 until the loop below
        ' overwrites it.
        CloneToInteger = New DataValueArray(mDataSource, mPeriodStart, mIntervalCount, mIntervalType,
                                            mIntervalLength, ExpectedDataTypeEnum.IntegerData, mIgnoreMCs, newKey,
                                            mIsChangeTrackingEnabled)
        CloneToInteger.FormatString = mFormatString

        If Not (mMCs Is Nothing) Then CloneToInteger.mMCs = CType(mMCs.Clone, MCEnum())

        'copy integer values to new dva
        For i As Integer = 0 To Me.IntervalCount - 1
            ' Each slot goes through GetValue_Integer, so a real is rounded by CInt to the
            ' nearest whole number, with halves going to the even one (2.5 gives 2, 3.5 gives
            ' 4). A real outside the Integer range, or a string that does not parse, becomes
            ' null in the copy.
            CloneToInteger.SetValue(i, Me.GetValue_Integer(i))
        Next
        ' The SetValue calls above flag every slot as changed. Clearing here drops those
        ' flags, so the copy's change flags come only from the source's flags copied below.
        CloneToInteger.ClearAllChangeFlags()

        ' Copy flag that indicates whether values and MCs are the same (after the SetValue calls, which clear it).
        CloneToInteger.mAreAllValuesTheSame = mAreAllValuesTheSame

        ' Copy change array if changes have been made.
        If Not (mChangeFlags Is Nothing) Then
            Diagnostics.Debug.Assert(mChangesMade = True, "[TGL-0071]")

            ' Initializes change array
            CloneToInteger.InitChangeVariables()

            ' Copy contents of change array from current object.
            System.Array.Copy(Me.mChangeFlags, CloneToInteger.mChangeFlags, mIntervalCount)
        End If

    End Function

End Class
