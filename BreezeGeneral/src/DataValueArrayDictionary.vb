''' <summary>
''' Holds DataValueArray objects in DictionaryBase's hashtable, keyed by each array's own Key, so
''' adding two arrays with the same Key fails. The Item lookup throws a tagged exception for a
''' missing key, while ItemOrNothing returns Nothing. Enumeration, FirstItem and the debug dump walk
''' the values in hashtable order, which is not guaranteed to be insertion order.
''' </summary>
Public Class DataValueArrayDictionary
    Inherits System.Collections.DictionaryBase

    Public Sub New()
    End Sub

    ' Enables you to use a for each loop
    Public Function GetEnumerator() As System.Collections.IEnumerator
        Return Dictionary.Values.GetEnumerator()
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Sub Add(ByVal dva As DataValueArray)
        Dictionary.Add(dva.Key, dva)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Function Contains(ByVal key As String) As Boolean
        Return Dictionary.Contains(key)
    End Function

    Default Public ReadOnly Property Item(ByVal key As String) As DataValueArray
        Get
            Try
                ' The explicit check is needed because the hashtable indexer returns Nothing for a
                ' missing key, so the Catch below would never see it.
                If Not Dictionary.Contains(key) Then Throw New ArgumentOutOfRangeException("key")
                Return CType(Dictionary.Item(key), DataValueArray)
            Catch ex As ArgumentOutOfRangeException
                Throw New Exception("No item with key=""" + key + """ exists in the dictionary [TGL-0004]", ex)
            End Try
        End Get
    End Property

    Public ReadOnly Property ItemOrNothing(ByVal key As String) As DataValueArray
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Try
                ' Any failure, including a failed cast, becomes Nothing.
                Return CType(Dictionary.Item(key), DataValueArray)
            Catch ex As Exception
                Return Nothing
            End Try
        End Get
    End Property

    Public ReadOnly Property FirstItem() As DataValueArray
        Get
            Dim dva As DataValueArray
            ' Takes whichever value the enumeration yields first; on an empty dictionary the loop
            ' never runs and Nothing is returned.
            For Each o As Object In Dictionary.Values
                dva = CType(o, DataValueArray)
                Exit For
            Next
            Return dva
        End Get
    End Property

    Public Sub Remove(ByVal key As String)
        Dictionary.Remove(key)
    End Sub

    Public ReadOnly Property Keys() As System.Collections.ICollection
        Get
            Return Dictionary.Keys
        End Get
    End Property

    Public Sub DebugPrint1Hour(ByVal hourIndex As Int32)
        Dim dva As DataValueArray
        Dim maxKeyLength As Int32
        For Each dva In Dictionary.Values
            If dva.Key.Length > maxKeyLength Then maxKeyLength = dva.Key.Length
        Next

        Dim sArr(Dictionary.Values.Count - 1) As String
        Dim sb As New Text.StringBuilder

        Dim i As Int32 = 0
        Dim dva2 As DataValueArray
        For Each dva2 In Dictionary.Values
            sb.Length = 0
            sb.Append(dva2.Key)
            ' Pads each key to the longest one so the "=" signs line up; keys "SO2" and "NOX_RATE"
            ' give "SO2     =".
            sb.Append(Chr(32), maxKeyLength - dva2.Key.Length)
            sb.Append("="c)
            sb.Append(dva2.GetValue_String(hourIndex))
            sArr(i) = sb.ToString()
            i += 1
        Next

        ' Each line starts with its key, so sorting the lines orders the output by key.
        Array.Sort(sArr)

        Debug.WriteLine("========== (hourIndex=" + hourIndex.ToString + ")")
        Dim ii As Int32
        For ii = 0 To sArr.GetUpperBound(0)
            Debug.WriteLine(sArr(ii))
        Next
        Debug.WriteLine("==========")

    End Sub

End Class
