''' <summary>
''' Holds a typed value for the IOS4 data types, either as one scalar or as a fixed-size array, and
''' converts it to and from text. It also maps data type IDs to names and describes a device's
''' connection settings and communication status. DataObject is built from a type ID, or from a name
''' that NameMapping resolves, and allocates the backing store that fits the type. All reads and
''' writes go through ValueString, which range-checks integers and truncates Logix strings, while
''' ItemSize and ByteSize report the value's byte size. Device keeps a DeviceConnection, gets its
''' RWRequestQueue when it is constructed, and uses a timer so that a ConnectionFailure status
''' lapses back to Unknown after an interval.
''' </summary>
Public Class DataObject

    ''' <summary>
    ''' The type of the value, which selects the backing field in every getter and setter; when the
    ''' constructor gets Unknown, this field is never assigned.
    ''' </summary>
    Private mlngDataTypeID As IOS4DataTypeIDEnum
    Private mblnIsArray As Boolean
    Private mblnIsStructure As Boolean
    Private mblnIsString As Boolean
    ''' <summary>
    ''' Scalar store shared by INT8, INT16, INT32, BOOL and BIT; the setters store BOOL and BIT as 0
    ''' or 1.
    ''' </summary>
    Private mlngInteger As Integer = 0
    ''' <summary>
    ''' Array counterpart of mlngInteger; it stays Nothing unless the constructor allocates it for
    ''' an integer-like array type.
    ''' </summary>
    Private malngInteger() As Integer = Nothing
    ''' <summary>
    ''' Scalar store for REAL; masngReal is its array counterpart and is allocated only for REAL
    ''' arrays.
    ''' </summary>
    Private msngReal As Single = 0
    Private masngReal() As Single = Nothing
    ''' <summary>
    ''' Scalar store for the LOGIXSTRING types, holding at most the type's character count after the
    ''' setter truncates the text.
    ''' </summary>
    Private mstrString As String = ""
    Private mastrString() As String = Nothing

    ''' <summary>
    ''' Resolves the name through GetDataTypeIDForDataTypeName, so "real32" gives REAL; an
    ''' unrecognised name gives Unknown, which yields an object whose getter returns Nothing and
    ''' whose setter ignores input.
    ''' </summary>
    Public Sub New(ByVal strDataTypeName As String, ByVal blnIsArray As Boolean, Optional ByVal lngArraySize As Integer = 1)

        Me.New(GetDataTypeIDForDataTypeName(strDataTypeName), blnIsArray, lngArraySize)

    End Sub

    ''' <summary>
    ''' Chooses storage from the type and the array flag; lngArraySize is used only when blnIsArray
    ''' is True.
    ''' </summary>
    Public Sub New(ByVal lngDataTypeID As IOS4DataTypeIDEnum, ByVal blnIsArray As Boolean, Optional ByVal lngArraySize As Integer = 1)

        ' Flags are reset first so that an early exit for Unknown leaves the object reporting
        ' itself as a non-array, non-structure, non-string value.
        mblnIsArray = False
        mblnIsStructure = False

        mblnIsString = False

        ' Exits before the type and array flag are assigned at the end, so an Unknown object keeps
        ' the field defaults and ArraySize reports 1.
        If lngDataTypeID = IOS4DataTypeIDEnum.Unknown Then
            Exit Sub
        ElseIf Not blnIsArray Then
            Select Case lngDataTypeID

                ' Scalar numeric types already have their storage in the preset fields and need no
                ' work here; types matched by neither case, STRING among them, leave IsString
                ' False.
                Case IOS4DataTypeIDEnum.INT8, IOS4DataTypeIDEnum.INT8, IOS4DataTypeIDEnum.INT16, IOS4DataTypeIDEnum.INT32, _
                    IOS4DataTypeIDEnum.REAL, IOS4DataTypeIDEnum.BOOL, IOS4DataTypeIDEnum.BOOL, IOS4DataTypeIDEnum.BIT

                Case IOS4DataTypeIDEnum.LOGIXSTRING4, IOS4DataTypeIDEnum.LOGIXSTRING8, _
                    IOS4DataTypeIDEnum.LOGIXSTRING16, IOS4DataTypeIDEnum.LOGIXSTRING24, IOS4DataTypeIDEnum.LOGIXSTRING32, _
                    IOS4DataTypeIDEnum.LOGIXSTRING36, IOS4DataTypeIDEnum.LOGIXSTRING48, IOS4DataTypeIDEnum.LOGIXSTRING82
                    mblnIsString = True

            End Select
        Else
            Select Case lngDataTypeID

                Case IOS4DataTypeIDEnum.INT8, IOS4DataTypeIDEnum.INT16, IOS4DataTypeIDEnum.INT32, _
                    IOS4DataTypeIDEnum.BOOL, IOS4DataTypeIDEnum.BIT
                    ' Allocates exactly lngArraySize elements; for example, 10 gives indices 0 to
                    ' 9. BOOL and BIT arrays share this integer array.
                    ReDim malngInteger(0 To lngArraySize - 1)

                Case IOS4DataTypeIDEnum.REAL
                    ReDim masngReal(0 To lngArraySize - 1)

                Case IOS4DataTypeIDEnum.LOGIXSTRING4, IOS4DataTypeIDEnum.LOGIXSTRING8, _
                    IOS4DataTypeIDEnum.LOGIXSTRING16, IOS4DataTypeIDEnum.LOGIXSTRING24, IOS4DataTypeIDEnum.LOGIXSTRING32, _
                    IOS4DataTypeIDEnum.LOGIXSTRING36, IOS4DataTypeIDEnum.LOGIXSTRING48, IOS4DataTypeIDEnum.LOGIXSTRING82
                    ' String arrays get both storage and the IsString flag; a STRING array matches
                    ' no case and gets no storage, so ArraySize later reports 0 for it.
                    ReDim mastrString(0 To lngArraySize - 1)
                    mblnIsString = True

            End Select
        End If

        ' Assigned only after allocation succeeds, so a failing ReDim leaves the type unset.
        mlngDataTypeID = lngDataTypeID
        mblnIsArray = blnIsArray

    End Sub

    Public ReadOnly Property DataTypeID() As IOS4DataTypeIDEnum
        Get
            DataTypeID = mlngDataTypeID
        End Get
    End Property

    Public ReadOnly Property DataTypeName() As String
        Get
            DataTypeName = GetDataTypeNameForDataTypeID(mlngDataTypeID)
        End Get
    End Property

    Public ReadOnly Property IsArray() As Boolean
        Get
            IsArray = mblnIsArray
        End Get
    End Property

    Public ReadOnly Property IsStructure() As Boolean
        Get
            IsStructure = mblnIsStructure
        End Get
    End Property

    Public ReadOnly Property IsString() As Boolean
        Get
            IsString = mblnIsString
        End Get
    End Property

    ''' <summary>
    ''' Mirrors the structure flag, which the constructor sets to False.
    ''' </summary>
    Public ReadOnly Property AlwaysReadOneUDTAtATime() As Boolean
        Get
            If mblnIsStructure Then
                AlwaysReadOneUDTAtATime = True
            Else
                AlwaysReadOneUDTAtATime = False
            End If
        End Get
    End Property

    ''' <summary>
    ''' Scalars report 1; arrays count elements from the bounds of whichever array the type uses, so
    ''' an array built with size 5 reports 4 - 0 + 1 = 5. Array types matching no case return the
    ''' default 0.
    ''' </summary>
    Public ReadOnly Property ArraySize() As Integer
        Get
            If Not mblnIsArray Then
                ArraySize = 1
            Else
                Select Case mlngDataTypeID

                    Case IOS4DataTypeIDEnum.INT8, IOS4DataTypeIDEnum.INT8, IOS4DataTypeIDEnum.INT16, IOS4DataTypeIDEnum.INT32, _
                        IOS4DataTypeIDEnum.BOOL, IOS4DataTypeIDEnum.BOOL, IOS4DataTypeIDEnum.BIT
                        ArraySize = UBound(malngInteger) - LBound(malngInteger) + 1

                    Case IOS4DataTypeIDEnum.REAL
                        ArraySize = UBound(masngReal) - LBound(masngReal) + 1

                    Case IOS4DataTypeIDEnum.LOGIXSTRING4, IOS4DataTypeIDEnum.LOGIXSTRING8, _
                        IOS4DataTypeIDEnum.LOGIXSTRING16, IOS4DataTypeIDEnum.LOGIXSTRING24, IOS4DataTypeIDEnum.LOGIXSTRING32, _
                        IOS4DataTypeIDEnum.LOGIXSTRING36, IOS4DataTypeIDEnum.LOGIXSTRING48, IOS4DataTypeIDEnum.LOGIXSTRING82
                        ArraySize = UBound(mastrString) - LBound(mastrString) + 1

                End Select
            End If
        End Get
    End Property

    ''' <summary>
    ''' For example, a LOGIXSTRING16 array of 3 gives 20 × 3 = 60 bytes, and a scalar INT32 gives 4.
    ''' </summary>
    Public ReadOnly Property ByteSize() As Integer
        Get
            ByteSize = ItemSize
            If mblnIsArray Then ByteSize = ByteSize * ArraySize
        End Get
    End Property

    ''' <summary>
    ''' Fixed byte size of one element per type; types with no case, such as STRING, fall through
    ''' with the implicit return variable still 0.
    ''' </summary>
    Public ReadOnly Property ItemSize() As Integer
        Get
            If mlngDataTypeID = IOS4DataTypeIDEnum.Unknown Then
                Return 0
            Else
                Select Case mlngDataTypeID

                    Case IOS4DataTypeIDEnum.INT8, IOS4DataTypeIDEnum.BOOL, IOS4DataTypeIDEnum.BIT
                        ItemSize = 1
                    Case IOS4DataTypeIDEnum.INT16
                        ItemSize = 2
                    Case IOS4DataTypeIDEnum.INT32, IOS4DataTypeIDEnum.REAL
                        ItemSize = 4

                    ' Each Logix string size is a fixed constant for that type; LOGIXSTRING4 is
                    ' the only one whose size equals its character count.
                    Case IOS4DataTypeIDEnum.LOGIXSTRING4
                        ItemSize = 4
                    Case IOS4DataTypeIDEnum.LOGIXSTRING8
                        ItemSize = 12
                    Case IOS4DataTypeIDEnum.LOGIXSTRING16
                        ItemSize = 20
                    Case IOS4DataTypeIDEnum.LOGIXSTRING24
                        ItemSize = 28
                    Case IOS4DataTypeIDEnum.LOGIXSTRING32
                        ItemSize = 36
                    Case IOS4DataTypeIDEnum.LOGIXSTRING36
                        ItemSize = 40
                    Case IOS4DataTypeIDEnum.LOGIXSTRING48
                        ItemSize = 52
                    Case IOS4DataTypeIDEnum.LOGIXSTRING82
                        ItemSize = 88

                End Select

                Return ItemSize
            End If
        End Get

    End Property

    ''' <summary>
    ''' The default member: Data(i) is ValueString(i).
    ''' </summary>
    Default Public Property Item(ByVal lngArrayIndex As Integer) As String
        Get
            Return ValueString(lngArrayIndex)
        End Get
        Set(ByVal value As String)
            ValueString(lngArrayIndex) = value
        End Set
    End Property

    ''' <summary>
    ''' Same as the default Item property: reads element lngArrayIndex with no member name.
    ''' </summary>
    Public Function GetString(ByVal lngArrayIndex As Integer) As String
        Return ValueString(lngArrayIndex)
    End Function

    ''' <summary>
    ''' The single conversion point for reads and writes; every other accessor goes through it.
    ''' </summary>
    Public Property ValueString(Optional ByVal lngArrayIndex As Integer = 0, Optional ByVal strMemberName As String = "") As String
        Get

            ' An Unknown type has no storage, so the getter returns Nothing rather than an empty
            ' string.
            If mlngDataTypeID = IOS4DataTypeIDEnum.Unknown Then
                Return Nothing

            ElseIf Not mblnIsArray Then

                ' A scalar accepts only index 0, so reading Data(1) on a scalar throws instead of
                ' returning the scalar.
                If lngArrayIndex <> 0 Then Throw New IndexOutOfRangeException("[IOS4-0016]")

                Select Case mlngDataTypeID

                    Case IOS4DataTypeIDEnum.INT8, IOS4DataTypeIDEnum.INT8, IOS4DataTypeIDEnum.INT16, IOS4DataTypeIDEnum.INT32, _
                        IOS4DataTypeIDEnum.BOOL, IOS4DataTypeIDEnum.BOOL, IOS4DataTypeIDEnum.BIT
                        ' BOOL and BIT read back as "0" or "1" because the setter stores them
                        ' through Math.Abs.
                        Return mlngInteger.ToString
                    Case IOS4DataTypeIDEnum.REAL
                        ' Single.ToString uses the current culture, so the decimal separator can
                        ' differ between machines.
                        Return msngReal.ToString
                    Case IOS4DataTypeIDEnum.LOGIXSTRING4, IOS4DataTypeIDEnum.LOGIXSTRING8, _
                        IOS4DataTypeIDEnum.LOGIXSTRING16, IOS4DataTypeIDEnum.LOGIXSTRING24, IOS4DataTypeIDEnum.LOGIXSTRING32, _
                        IOS4DataTypeIDEnum.LOGIXSTRING36, IOS4DataTypeIDEnum.LOGIXSTRING48, IOS4DataTypeIDEnum.LOGIXSTRING82
                        Return mstrString

                End Select

            Else

                ' The check uses ArraySize, so an array type with no allocated storage reports 0
                ' and every index throws.
                If lngArrayIndex < 0 Or lngArrayIndex >= ArraySize Then Throw New IndexOutOfRangeException("[IOS4-0017]")

                Select Case mlngDataTypeID

                    Case IOS4DataTypeIDEnum.INT8, IOS4DataTypeIDEnum.INT8, IOS4DataTypeIDEnum.INT16, IOS4DataTypeIDEnum.INT32, _
                        IOS4DataTypeIDEnum.BOOL, IOS4DataTypeIDEnum.BOOL, IOS4DataTypeIDEnum.BIT
                        Return malngInteger(lngArrayIndex).ToString
                    Case IOS4DataTypeIDEnum.REAL
                        Return masngReal(lngArrayIndex).ToString
                    Case IOS4DataTypeIDEnum.LOGIXSTRING4, IOS4DataTypeIDEnum.LOGIXSTRING8, _
                        IOS4DataTypeIDEnum.LOGIXSTRING16, IOS4DataTypeIDEnum.LOGIXSTRING24, IOS4DataTypeIDEnum.LOGIXSTRING32, _
                        IOS4DataTypeIDEnum.LOGIXSTRING36, IOS4DataTypeIDEnum.LOGIXSTRING48, IOS4DataTypeIDEnum.LOGIXSTRING82
                        Return mastrString(lngArrayIndex)

                End Select

            End If

            ' Reached only when the type matches no case, for example STRING.
            Return ""

        End Get
        Set(ByVal value As String)

            ' Writes to an Unknown object are ignored without an exception.
            If mlngDataTypeID = IOS4DataTypeIDEnum.Unknown Then
                Exit Property
            ElseIf Not IsDataTypeIDAnyString(mlngDataTypeID) Then
                ' Non-string types ignore text that IsNumeric rejects, so writing "abc" to an
                ' INT32 leaves the old value and raises nothing.
                If Not IsNumeric(value) Then Exit Property
            End If

            If Not mblnIsArray Then

                If lngArrayIndex <> 0 Then Throw New IndexOutOfRangeException("[IOS4-0018]")

                Select Case mlngDataTypeID

                    Case IOS4DataTypeIDEnum.BIT
                        ' CBool gives True for any non-zero number and CInt(True) is -1, so "5"
                        ' stores Abs(-1) = 1 and "0" stores 0.
                        mlngInteger = Math.Abs(CInt(CBool(value)))
                    Case IOS4DataTypeIDEnum.BOOL
                        mlngInteger = Math.Abs(CInt(CBool(value)))

                    ' CShort runs first, so text outside the Int16 range fails with an
                    ' overflow before the INT8 check. The -128 to 127 check runs before the
                    ' value is stored, so when InvalidCastException is thrown the field keeps
                    ' its old value.
                    Case IOS4DataTypeIDEnum.INT8
                        If CShort(value) < -128 Or CShort(value) > 127 Then Throw New InvalidCastException("[IOS4-0019]")
                        mlngInteger = CShort(value)
                    Case IOS4DataTypeIDEnum.INT16
                        ' CShort throws OverflowException for text outside -32768 to 32767, such
                        ' as "40000", and leaves the field unchanged.
                        mlngInteger = CShort(value)
                    Case IOS4DataTypeIDEnum.INT32
                        ' CInt rounds fractions to the nearest even integer, so "2.5" stores 2 and
                        ' "3.5" stores 4.
                        mlngInteger = CInt(value)

                    Case IOS4DataTypeIDEnum.REAL
                        msngReal = CSng(value)

                    Case IOS4DataTypeIDEnum.LOGIXSTRING4
                        ' Checks that the constructor flagged this type as a string; it runs only
                        ' in debug builds.
                        Debug.Assert(mblnIsString, "")
                        ' Longer text is cut to the type's character count, so "ABCDEFGHIJ" stores
                        ' "ABCDEFGH" for LOGIXSTRING8; a Nothing value throws
                        ' NullReferenceException at the Length call.
                        If value.Length > 4 Then
                            mstrString = value.Substring(0, 4)
                        Else
                            mstrString = value
                        End If
                    Case IOS4DataTypeIDEnum.LOGIXSTRING8
                        Debug.Assert(mblnIsString, "")
                        If value.Length > 8 Then
                            mstrString = value.Substring(0, 8)
                        Else
                            mstrString = value
                        End If
                    Case IOS4DataTypeIDEnum.LOGIXSTRING16
                        Debug.Assert(mblnIsString, "")
                        If value.Length > 16 Then
                            mstrString = value.Substring(0, 16)
                        Else
                            mstrString = value
                        End If
                    Case IOS4DataTypeIDEnum.LOGIXSTRING24
                        Debug.Assert(mblnIsString, "")
                        If value.Length > 24 Then
                            mstrString = value.Substring(0, 24)
                        Else
                            mstrString = value
                        End If
                    Case IOS4DataTypeIDEnum.LOGIXSTRING32
                        Debug.Assert(mblnIsString, "")
                        If value.Length > 32 Then
                            mstrString = value.Substring(0, 32)
                        Else
                            mstrString = value
                        End If
                    Case IOS4DataTypeIDEnum.LOGIXSTRING36
                        Debug.Assert(mblnIsString, "")
                        If value.Length > 36 Then
                            mstrString = value.Substring(0, 36)
                        Else
                            mstrString = value
                        End If
                    Case IOS4DataTypeIDEnum.LOGIXSTRING48
                        Debug.Assert(mblnIsString, "")
                        If value.Length > 48 Then
                            mstrString = value.Substring(0, 48)
                        Else
                            mstrString = value
                        End If
                    Case IOS4DataTypeIDEnum.LOGIXSTRING82
                        Debug.Assert(mblnIsString, "")
                        If value.Length > 82 Then
                            mstrString = value.Substring(0, 82)
                        Else
                            mstrString = value
                        End If

                End Select

            Else
                ' Same bounds rule as the getter; an array type with no storage reports ArraySize
                ' 0, so every write throws here.
                If lngArrayIndex < 0 Or lngArrayIndex >= ArraySize Then Throw New IndexOutOfRangeException("[IOS4-0020]")

                Select Case mlngDataTypeID

                    Case IOS4DataTypeIDEnum.BIT
                        ' Same 0-or-1 conversion as the scalar BIT case, applied to one element.
                        malngInteger(lngArrayIndex) = Math.Abs(CInt(CBool(value)))
                    Case IOS4DataTypeIDEnum.BOOL
                        malngInteger(lngArrayIndex) = Math.Abs(CInt(CBool(value)))

                    Case IOS4DataTypeIDEnum.INT8
                        ' As in the single-value case, the element keeps its old value
                        ' when the INT8 range check throws.
                        If CShort(value) < -128 Or CShort(value) > 127 Then Throw New InvalidCastException("[IOS4-0038]")
                        malngInteger(lngArrayIndex) = CShort(value)
                    Case IOS4DataTypeIDEnum.INT16
                        malngInteger(lngArrayIndex) = CShort(value)
                    Case IOS4DataTypeIDEnum.INT32
                        malngInteger(lngArrayIndex) = CInt(value)

                    Case IOS4DataTypeIDEnum.REAL
                        ' CSng follows the same IsNumeric gate as the other numeric types, so the
                        ' text has already been accepted as numeric here.
                        masngReal(lngArrayIndex) = CSng(value)

                    Case IOS4DataTypeIDEnum.LOGIXSTRING4
                        Debug.Assert(mblnIsString, "")
                        ' Truncation is per element, so each element holds at most the type's
                        ' character count.
                        If value.Length > 4 Then
                            mastrString(lngArrayIndex) = value.Substring(0, 4)
                        Else
                            mastrString(lngArrayIndex) = value
                        End If
                    Case IOS4DataTypeIDEnum.LOGIXSTRING8
                        Debug.Assert(mblnIsString, "")
                        If value.Length > 8 Then
                            mastrString(lngArrayIndex) = value.Substring(0, 8)
                        Else
                            mastrString(lngArrayIndex) = value
                        End If
                    Case IOS4DataTypeIDEnum.LOGIXSTRING16
                        Debug.Assert(mblnIsString, "")
                        If value.Length > 16 Then
                            mastrString(lngArrayIndex) = value.Substring(0, 16)
                        Else
                            mastrString(lngArrayIndex) = value
                        End If
                    Case IOS4DataTypeIDEnum.LOGIXSTRING24
                        Debug.Assert(mblnIsString, "")
                        If value.Length > 24 Then
                            mastrString(lngArrayIndex) = value.Substring(0, 24)
                        Else
                            mastrString(lngArrayIndex) = value
                        End If
                    Case IOS4DataTypeIDEnum.LOGIXSTRING32
                        Debug.Assert(mblnIsString, "")
                        If value.Length > 32 Then
                            mastrString(lngArrayIndex) = value.Substring(0, 32)
                        Else
                            mastrString(lngArrayIndex) = value
                        End If
                    Case IOS4DataTypeIDEnum.LOGIXSTRING36
                        Debug.Assert(mblnIsString, "")
                        If value.Length > 36 Then
                            mastrString(lngArrayIndex) = value.Substring(0, 36)
                        Else
                            mastrString(lngArrayIndex) = value
                        End If
                    Case IOS4DataTypeIDEnum.LOGIXSTRING48
                        Debug.Assert(mblnIsString, "")
                        If value.Length > 48 Then
                            mastrString(lngArrayIndex) = value.Substring(0, 48)
                        Else
                            mastrString(lngArrayIndex) = value
                        End If
                    Case IOS4DataTypeIDEnum.LOGIXSTRING82
                        Debug.Assert(mblnIsString, "")
                        If value.Length > 82 Then
                            mastrString(lngArrayIndex) = value.Substring(0, 82)
                        Else
                            mastrString(lngArrayIndex) = value
                        End If

                End Select

            End If
        End Set
    End Property

    ''' <summary>
    ''' Resets the value in place without changing its type or array size.
    ''' </summary>
    Public Sub Clear()

        If Me.mlngDataTypeID = IOS4DataTypeIDEnum.Unknown Then
            Exit Sub
        ElseIf Not mblnIsArray Then
            If Not IsStructure Then
                ' Assigning Nothing to a value type stores its default, so the integer and real
                ' fields become 0; all three scalar fields are reset whatever the type.
                mlngInteger = Nothing
                msngReal = Nothing
                mstrString = ""
            End If
        Else

            Select Case mlngDataTypeID

                Case IOS4DataTypeIDEnum.INT8, IOS4DataTypeIDEnum.INT8, IOS4DataTypeIDEnum.INT16, IOS4DataTypeIDEnum.INT32, _
                    IOS4DataTypeIDEnum.BOOL, IOS4DataTypeIDEnum.BOOL, IOS4DataTypeIDEnum.BIT
                    ' Integer-like and REAL arrays are zeroed in place; string arrays match no
                    ' case and keep their contents.
                    Array.Clear(malngInteger, 0, malngInteger.Length)
                Case IOS4DataTypeIDEnum.REAL
                    Array.Clear(masngReal, 0, masngReal.Length)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Returns a one-letter memory-type code per data type; INT8 and every Logix string type share
    ''' "S".
    ''' </summary>
    Public Function GetAutomatedSolutionsCLXMemType() As String

        Select Case Me.mlngDataTypeID

            Case IOS4DataTypeIDEnum.BOOL
                Return "B"

            Case IOS4DataTypeIDEnum.INT8
                Return "S" '"SL"?

            Case IOS4DataTypeIDEnum.INT16
                Return "I" 'MID?

            Case IOS4DataTypeIDEnum.INT32
                Return "D" '"DF"?

            Case IOS4DataTypeIDEnum.REAL
                Return "R"

            Case IOS4DataTypeIDEnum.LOGIXSTRING4, IOS4DataTypeIDEnum.LOGIXSTRING8, IOS4DataTypeIDEnum.LOGIXSTRING16, IOS4DataTypeIDEnum.LOGIXSTRING24, _
                IOS4DataTypeIDEnum.LOGIXSTRING32, IOS4DataTypeIDEnum.LOGIXSTRING36, IOS4DataTypeIDEnum.LOGIXSTRING48, IOS4DataTypeIDEnum.LOGIXSTRING82
                Return "S"

        End Select

        ' BIT, STRING and Unknown have no code and get an empty string.
        Return ""

    End Function

End Class


''' <summary>
''' Translates between data type IDs and display names and classifies IDs into families; DataObject
''' uses it to resolve names and to decide whether numeric validation applies.
''' </summary>
Public Module NameMapping

    ''' <summary>
    ''' The inverse of GetDataTypeNameForDataTypeID, ignoring case: "REAL32" gives REAL. A name
    ''' it does not give, "(none)" included, returns Unknown.
    ''' </summary>
    Public Function GetDataTypeIDForDataTypeName(ByVal strDataTypeName As String) As IOS4DataTypeIDEnum
        ' Walks every enum value and compares its display name, so a new enum member becomes
        ' resolvable once it has a name below; Unknown is skipped and reached only through the
        ' final return. A Nothing name matches nothing.
        For Each id As IOS4DataTypeIDEnum In [Enum].GetValues(GetType(IOS4DataTypeIDEnum))
            If id <> IOS4DataTypeIDEnum.Unknown AndAlso String.Equals(GetDataTypeNameForDataTypeID(id), strDataTypeName, StringComparison.OrdinalIgnoreCase) Then Return id
        Next
        Return IOS4DataTypeIDEnum.Unknown
    End Function

    ''' <summary>
    ''' A parameterised read-only property used as a lookup; REAL's name is "REAL32", not "REAL".
    ''' </summary>
    Public ReadOnly Property GetDataTypeNameForDataTypeID(ByVal lngDataTypeID As IOS4DataTypeIDEnum) As String
        Get
            Select Case lngDataTypeID

                Case IOS4DataTypeIDEnum.Unknown
                    Return "(none)"

                Case IOS4DataTypeIDEnum.BIT
                    Return "BIT"
                Case IOS4DataTypeIDEnum.BOOL
                    Return "BOOL"
                Case IOS4DataTypeIDEnum.INT8
                    Return "INT8"
                Case IOS4DataTypeIDEnum.INT16
                    Return "INT16"
                Case IOS4DataTypeIDEnum.INT32
                    Return "INT32"
                Case IOS4DataTypeIDEnum.REAL
                    Return "REAL32"
                Case IOS4DataTypeIDEnum.STRING
                    Return "STRING"
                Case IOS4DataTypeIDEnum.LOGIXSTRING4
                    Return "LOGIXSTRING4"
                Case IOS4DataTypeIDEnum.LOGIXSTRING8
                    Return "LOGIXSTRING8"
                Case IOS4DataTypeIDEnum.LOGIXSTRING16
                    Return "LOGIXSTRING16"
                Case IOS4DataTypeIDEnum.LOGIXSTRING24
                    Return "LOGIXSTRING24"
                Case IOS4DataTypeIDEnum.LOGIXSTRING32
                    Return "LOGIXSTRING32"
                Case IOS4DataTypeIDEnum.LOGIXSTRING36
                    Return "LOGIXSTRING36"
                Case IOS4DataTypeIDEnum.LOGIXSTRING48
                    Return "LOGIXSTRING48"
                Case IOS4DataTypeIDEnum.LOGIXSTRING82
                    Return "LOGIXSTRING82"

            End Select

            ' Values with no case also get "(none)", so this lookup never returns an empty string.
            Return "(none)"

        End Get
    End Property

    ''' <summary>
    ''' Works on names rather than IDs and upper-cases them first, so "int16" is True; "BIT" and
    ''' "REAL32" are False.
    ''' </summary>
    Public Function IsDataTypeNameInteger(ByVal strDataTypeName As String) As Boolean
        Select Case UCase(strDataTypeName)

            Case "INT8"
                Return True
            Case "INT16"
                Return True
            Case "INT32"
                Return True

            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' There is no Case Else, so any other ID falls off the end and returns the Boolean default,
    ''' False; BIT and BOOL are not counted as integers.
    ''' </summary>
    Public Function IsDataTypeIDInteger(ByVal lngDataTypeID As IOS4DataTypeIDEnum) As Boolean
        Select Case lngDataTypeID

            Case IOS4DataTypeIDEnum.INT8
                Return True
            Case IOS4DataTypeIDEnum.INT16
                Return True
            Case IOS4DataTypeIDEnum.INT32
                Return True

        End Select
    End Function

    ''' <summary>
    ''' Adds REAL to the integer family; other IDs return False by default.
    ''' </summary>
    Public Function IsDataTypeIDIntegerOrReal(ByVal lngDataTypeID As IOS4DataTypeIDEnum) As Boolean
        Select Case lngDataTypeID

            Case IOS4DataTypeIDEnum.INT8
                Return True
            Case IOS4DataTypeIDEnum.INT16
                Return True
            Case IOS4DataTypeIDEnum.INT32
                Return True
            Case IOS4DataTypeIDEnum.REAL
                Return True

        End Select
    End Function

    ''' <summary>
    ''' Widest numeric family: adds BIT and BOOL to the integers and REAL.
    ''' </summary>
    Public Function IsDataTypeIDIntegerRealOrBool(ByVal lngDataTypeID As IOS4DataTypeIDEnum) As Boolean
        Select Case lngDataTypeID

            Case IOS4DataTypeIDEnum.BIT
                Return True
            Case IOS4DataTypeIDEnum.BOOL
                Return True

            Case IOS4DataTypeIDEnum.INT8
                Return True
            Case IOS4DataTypeIDEnum.INT16
                Return True
            Case IOS4DataTypeIDEnum.INT32
                Return True
            Case IOS4DataTypeIDEnum.REAL
                Return True

        End Select
    End Function

    ''' <summary>
    ''' Includes the plain STRING type as well as every LOGIXSTRING type; DataObject's setter uses
    ''' it to skip the IsNumeric check.
    ''' </summary>
    Public Function IsDataTypeIDAnyString(ByVal lngDataTypeID As IOS4DataTypeIDEnum) As Boolean
        Select Case lngDataTypeID

            Case IOS4DataTypeIDEnum.STRING
                Return True
            Case IOS4DataTypeIDEnum.LOGIXSTRING4
                Return True
            Case IOS4DataTypeIDEnum.LOGIXSTRING8
                Return True
            Case IOS4DataTypeIDEnum.LOGIXSTRING16
                Return True
            Case IOS4DataTypeIDEnum.LOGIXSTRING24
                Return True
            Case IOS4DataTypeIDEnum.LOGIXSTRING32
                Return True
            Case IOS4DataTypeIDEnum.LOGIXSTRING36
                Return True
            Case IOS4DataTypeIDEnum.LOGIXSTRING48
                Return True
            Case IOS4DataTypeIDEnum.LOGIXSTRING82
                Return True
        End Select
    End Function

    Public Function IsDataTypeIDByteString(ByVal lngDataTypeID As IOS4DataTypeIDEnum) As Boolean
    End Function

    ''' <summary>
    ''' Like IsDataTypeIDAnyString but without STRING.
    ''' </summary>
    Public Function IsDataTypeIDLogixString(ByVal lngDataTypeID As IOS4DataTypeIDEnum) As Boolean
        Select Case lngDataTypeID

            Case IOS4DataTypeIDEnum.LOGIXSTRING4
                Return True
            Case IOS4DataTypeIDEnum.LOGIXSTRING8
                Return True
            Case IOS4DataTypeIDEnum.LOGIXSTRING16
                Return True
            Case IOS4DataTypeIDEnum.LOGIXSTRING24
                Return True
            Case IOS4DataTypeIDEnum.LOGIXSTRING32
                Return True
            Case IOS4DataTypeIDEnum.LOGIXSTRING36
                Return True
            Case IOS4DataTypeIDEnum.LOGIXSTRING48
                Return True
            Case IOS4DataTypeIDEnum.LOGIXSTRING82
                Return True
        End Select
    End Function

    Public Function IsDataTypeIDaUDT(ByVal lngDataTypeID As IOS4DataTypeIDEnum) As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Builds the list in two passes, counting and then filling, so the array is sized exactly.
    ''' </summary>
    Public Function GetListOfDataTypes() As String()
        Dim lngCounter As Integer
        Dim lngIndex As Integer
        Dim strWork As String
        Dim astrDataTypeList() As String

        'Find out the size of the array
        For lngCounter = IOS4DataTypeIDEnum.BIT To IOS4DataTypeIDEnum.LOGIXSTRING82
            ' Because the name lookup never returns "", every integer from BIT to LOGIXSTRING82
            ' inclusive passes this test, and any value in that range without a name appears as
            ' "(none)".
            If GetDataTypeNameForDataTypeID(lngCounter) <> "" Then
                lngIndex += 1
            End If
        Next

        ' Sized from the count taken by the first pass; the second pass must apply the same test
        ' so that the indices line up.
        ReDim astrDataTypeList(0 To lngIndex - 1)

        'Get the values
        lngIndex = 0
        For lngCounter = IOS4DataTypeIDEnum.BIT To IOS4DataTypeIDEnum.LOGIXSTRING82
            strWork = GetDataTypeNameForDataTypeID(lngCounter)
            If strWork <> "" Then
                astrDataTypeList(lngIndex) = strWork
                lngIndex += 1
            End If
        Next

        Return astrDataTypeList

    End Function


End Module

''' <summary>
''' Holds connection settings that cannot change after construction.
''' </summary>
Public Class DeviceConnection

    Public ReadOnly IP As String
    Public ReadOnly Port As Integer
    Public ReadOnly Slot As Integer
    Public ReadOnly ConnectionTimeout As Integer
    Public ReadOnly TransactionTimeout As Integer
    Public ReadOnly DHGateway As String
    Public ReadOnly Funct As String

    ''' <summary>
    ''' Only the IP is required; the numeric settings default to 0 and the strings to Nothing, which
    ''' ToString treats as not set.
    ''' </summary>
    Public Sub New(ByVal newIP As String, Optional ByVal newPort As Integer = 0, Optional ByVal newSlot As Integer = 0, Optional ByVal newConnectionTimeout As Integer = 0, Optional ByVal newTransactionTimeout As Integer = 0, Optional ByVal newDHGateway As String = Nothing, Optional ByVal newFunction As String = Nothing)
        IP = newIP
        Port = newPort
        Slot = newSlot
        ConnectionTimeout = newConnectionTimeout
        TransactionTimeout = newTransactionTimeout
        DHGateway = newDHGateway 'Used by AutomatedSolutionsCLXComm only
        Funct = newFunction 'Used by AutomatedSolutionsCLXComm only
    End Sub

    ''' <summary>
    ''' Builds "Key=value" pairs joined by "; ", adding the separator only when text is already
    ''' present, so no leading separator appears.
    ''' </summary>
    Public Overrides Function ToString() As String

        Dim sbWork As New System.Text.StringBuilder

        With sbWork
            ' String fields are appended only when Breeze.General.StringRoutines.IsStringNZ
            ' returns False for them.
            If Not Breeze.General.StringRoutines.IsStringNZ(IP) Then
                .Append("IP=")
                .Append(IP)
            End If

            ' Comparing an Integer with Nothing compares it with 0, so zero settings are left out;
            ' Port 2222 with Slot 0 gives "...; Port=2222" and no Slot entry.
            If Port <> Nothing Then
                If .Length > 0 Then .Append("; ")
                .Append("Port=")
                .Append(Port)
            End If
            If Slot <> Nothing Then
                If .Length > 0 Then .Append("; ")
                .Append("Slot=")
                .Append(Slot)
            End If
            If ConnectionTimeout <> Nothing Then
                If .Length > 0 Then .Append("; ")
                .Append("ConnectionTimeout=")
                .Append(ConnectionTimeout)
            End If
            If TransactionTimeout <> Nothing Then
                If .Length > 0 Then .Append("; ")
                .Append("TransactionTimeout=")
                .Append(TransactionTimeout)
            End If
            If Not Breeze.General.StringRoutines.IsStringNZ(DHGateway) Then
                If .Length > 0 Then .Append("; ")
                .Append("DHGateway=")
                .Append(DHGateway)
            End If
            If Not Breeze.General.StringRoutines.IsStringNZ(Funct) Then
                If .Length > 0 Then .Append("; ")
                .Append("FUNCTION=")
                ' The function value is upper-cased in the text only; the stored field keeps its
                ' original case.
                .Append(Funct.ToUpper)
            End If

            Return .ToString
        End With


    End Function

End Class

''' <summary>
''' A named device with its driver, PLC type, connection settings, request queue and communication
''' status.
''' </summary>
Public Class Device

    Friend Const cXMLElementName As String = "CDevice"

    ''' <summary>
    ''' Unknown is the starting status, because it is the field default, and the status that
    ''' ConnectionFailure falls back to after the retry interval; the other values are set through
    ''' SetCommStatus.
    ''' </summary>
    Public Enum DeviceCommStatus
        Unknown
        OK
        ConnectionFailure
    End Enum
    ''' <summary>
    ''' Retry interval in milliseconds, compared with the failure timer's ElapsedMsec.
    ''' </summary>
    Private Const cCommFailureRetryInterval As Integer = 5000

    Public ReadOnly RequestQueue As RWRequestQueue
    Public ReadOnly DeviceName As String
    Public ReadOnly DriverName As String
    Public ReadOnly PLCType As String
    Public ReadOnly Connection As DeviceConnection

    Private mCommStatus As DeviceCommStatus
    Private mCommFailureTimer As New CodeProfileTimer

    ''' <summary>
    ''' Reading the status has a side effect: once 5000 ms have passed since the failure timer
    ''' started, the getter stops the timer and turns ConnectionFailure into Unknown, so callers may
    ''' try the device again.
    ''' </summary>
    Public ReadOnly Property CommStatus As DeviceCommStatus
        Get
            'Wait before retrying so we won't keep sending requests to a device we've already determined is not connected
            If mCommStatus = DeviceCommStatus.ConnectionFailure AndAlso _
                mCommFailureTimer.ElapsedMsec >= cCommFailureRetryInterval Then
                mCommFailureTimer.Stop()
                mCommStatus = DeviceCommStatus.Unknown
            End If
            Return mCommStatus
        End Get
    End Property

    ''' <summary>
    ''' Sets the status and keeps the failure timer running exactly while the status is
    ''' ConnectionFailure.
    ''' </summary>
    Friend Sub SetCommStatus(ByVal newStatus As DeviceCommStatus)
        mCommStatus = newStatus

        ' Start is called only when the timer is not already timing, so further failure reports
        ' during a running interval do not call Start again.
        If mCommStatus = DeviceCommStatus.ConnectionFailure Then
            'Start the timer
            If Not mCommFailureTimer.IsTiming Then mCommFailureTimer.Start()
        Else
            'Stop the timer
            If mCommFailureTimer.IsTiming Then mCommFailureTimer.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Fields are assigned before the queue lookup because the lookup uses DeviceName and
    ''' Connection.
    ''' </summary>
    Friend Sub New(ByVal queues As RWRequestQueueDictionary, ByVal newDeviceName As String, ByVal newDriverName As String, ByVal newPLCType As String, ByVal newConnection As DeviceConnection)
        DeviceName = newDeviceName
        DriverName = newDriverName
        PLCType = newPLCType
        Connection = newConnection

        ' Gets the queue from the dictionary by a label built from the device name in quotes, the
        ' driver name and the connection.
        RequestQueue = queues.ItemForNames("Device """ & DeviceName & """", DriverName, Connection)
    End Sub

End Class
