''' <summary>
''' Nullable 32-bit integer value type that marks null by storing a sentinel in its only field
''' rather than keeping a separate flag. Constructors, SetToNull and the Value setter all write that
''' field, and IsNull, IsNullOrZero, ToString and Equals read it back, so assigning the sentinel
''' through Value also makes the instance null. A default-constructed instance holds 0, not null.
''' </summary>
Public Structure TermiteInteger

#Region " Public Declarations "

    ''' <summary>
    ''' Equal to Int32.MinValue, so that number cannot be held as an ordinary value.
    ''' </summary>
    Public Const cNullIntegerValue As Int32 = &H80000000

#End Region

#Region " Constructors "

    <DebuggerStepThrough()> _
    Public Sub New(ByVal isNull As Boolean)
        mValue = 0
        If isNull Then
            SetToNull()
        End If
    End Sub

    <DebuggerStepThrough()> _
    Public Sub New(ByVal newValue As Int32)
        Value = newValue
    End Sub

    ''' <summary>
    ''' DBNull, and any value CType cannot convert to Int32, become null instead of raising.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Sub New(ByVal newValue As Object)
        If IsDBNull(newValue) Then
            SetToNull()
        Else
            Try
                Value = CType(newValue, Int32)
            Catch
                SetToNull()
            End Try
        End If
    End Sub

#End Region

#Region " Public Property "

    Public Property Value() As Int32
        <DebuggerStepThrough()> _
        Get
            Return mValue
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal Input As Int32)
            mValue = Input
        End Set
    End Property

    Public ReadOnly Property IsNull() As Boolean
        <DebuggerStepThrough()> _
        Get
            If mValue = cNullIntegerValue Then Return True
            Return False
        End Get
    End Property

    Public ReadOnly Property IsNullOrZero() As Boolean
        <DebuggerStepThrough()> _
        Get
            If mValue <> cNullIntegerValue AndAlso mValue <> 0 Then Return False
            Return True
        End Get
    End Property

#End Region

#Region " Public Methods "

    <DebuggerStepThrough()> _
    Public Sub SetToNull()
        mValue = cNullIntegerValue
    End Sub

    ''' <summary>
    ''' Two TermiteIntegers compare by raw field, so two nulls are equal; any other object is
    ''' compared by text, so a null equals an empty string and 5 equals the integer 5.
    ''' </summary>
    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        If obj Is Nothing Then Return False
        If TypeOf obj Is TermiteInteger Then
            Dim localObj As TermiteInteger = CType(obj, TermiteInteger)
            Return Value = localObj.Value
        Else
            Return ToString = obj.ToString
        End If
    End Function

    <DebuggerStepThrough()> _
    Public Overrides Function ToString() As String
        If mValue = cNullIntegerValue Then Return ""
        Return mValue.ToString()
    End Function

    <DebuggerStepThrough()> _
    Public Overloads Function ToString(ByVal format As String) As String
        If mValue = cNullIntegerValue Then Return ""
        Return mValue.ToString(format)
    End Function

#End Region

#Region " Private Declarations "

    Private mValue As Int32

#End Region

End Structure
