''' <summary>
''' Nullable double value type built the same way as TermiteInteger: null is a sentinel stored in
''' the single field, and IsNull, ToString and the rounding and comparison helpers test for it
''' before using the number. Round and IsEqual work through VB text formatting, so rounding and
''' tolerance follow the decimal places of a format rather than arithmetic.
''' </summary>
Public Structure TermiteReal

#Region " Declarations "

    ''' <summary>
    ''' The most negative finite Double, so that value reads as null wherever the field is tested.
    ''' </summary>
    Public Const cNullRealValue As Double = -1.7976931348623157E+308

#End Region

#Region " Constructors "

    ''' <summary>
    ''' Passing False leaves the field at 0.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Sub New(ByVal isNull As Boolean)
        If isNull Then
            SetToNull()
        End If
    End Sub

    <DebuggerStepThrough()> _
    Public Sub New(ByVal newValue As Double)
        Value = newValue
    End Sub

    <DebuggerStepThrough()> _
    Public Sub New(ByVal newValue As Object)
        If IsDBNull(newValue) Then
            SetToNull()
        Else
            Try
                Value = CType(newValue, Double)
            Catch
                SetToNull()
            End Try
        End If
    End Sub

#End Region

#Region " Public Property "

    Public Property Value() As Double
        <DebuggerStepThrough()> _
        Get
            Return mValue
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal Input As Double)
            mValue = Input
        End Set
    End Property

    Public ReadOnly Property IsNull() As Boolean
        <DebuggerStepThrough()> _
        Get
            If mValue = cNullRealValue Then Return True
            Return False
        End Get
    End Property

    Public ReadOnly Property IsNullOrZero() As Boolean
        <DebuggerStepThrough()> _
        Get
            If mValue <> cNullRealValue AndAlso mValue <> 0D Then Return False
            Return True
        End Get
    End Property

#End Region

#Region " Public Methods "

    <DebuggerStepThrough()> _
    Public Sub SetToNull()
        mValue = cNullRealValue
    End Sub

    ''' <summary>
    ''' TermiteReal arguments compare by exact equality of the doubles; other objects compare by
    ''' text.
    ''' </summary>
    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        If obj Is Nothing Then Return False
        If TypeOf obj Is TermiteReal Then
            Dim localObj As TermiteReal = CType(obj, TermiteReal)
            Return Value = localObj.Value
        Else
            Return ToString = obj.ToString
        End If
    End Function

    <DebuggerStepThrough()> _
    Public Overrides Function ToString() As String
        If mValue = cNullRealValue Then Return ""
        Return mValue.ToString()
    End Function

    <DebuggerStepThrough()> _
    Public Overloads Function ToString(ByVal format As String) As String
        If mValue = cNullRealValue Then Return ""
        Return mValue.ToString(format)
    End Function

    ''' <summary>
    ''' Formats the value with a VB format string and parses it back, so "0.00" turns 3.14159 into
    ''' 3.14; a null value is left as null.
    ''' </summary>
    Public Sub Round(ByVal vbFormatString As String)
        Debug.Assert(vbFormatString IsNot Nothing, "[TGL-0068]")
        Debug.Assert(vbFormatString.Length > 0, "[TGL-0069]")
        If IsNull = False Then
            mValue = CDbl(Format$(mValue, vbFormatString))
        End If
    End Sub

    ''' <summary>
    ''' Two nulls count as equal and one null as unequal; otherwise the numeric overload decides.
    ''' </summary>
    Public Function IsEqual(ByVal Input As TermiteReal, ByVal Precision As Integer) As Boolean
        If IsNull = True OrElse Input.IsNull = True Then
            Return Not (IsNull Xor Input.IsNull)
        End If
        Return IsEqual(Input.Value, Precision)
    End Function

    Public Function IsEqual(ByVal Value As Double, ByVal Precision As Integer) As Boolean
        'We will compare the DOUBLE value to the CURRENT value to determine
        'their equality within the specified precision
        If IsNull = True Then
            Return False
        End If
        ' Both numbers are formatted to the same number of decimals, capped at 9, and compared as
        ' strings, so 1.2341 and 1.2339 at precision 3 both give 1.234 and are equal.
        If Precision > 9 Then Precision = 9
        Return StrComp(FormatNumber(Value, Precision), FormatNumber(mValue, Precision)) = 0
    End Function

#End Region

#Region " Private Declarations "

    Private mValue As Double
#End Region

End Structure
