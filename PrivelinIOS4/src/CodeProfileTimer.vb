''' <summary>
''' Measures elapsed milliseconds. Start always begins again from 0, Stop keeps the time measured
''' so far, and Reset stops and clears it.
''' </summary>
Friend Class CodeProfileTimer

    Private ReadOnly mWatch As New System.Diagnostics.Stopwatch

    Public ReadOnly Property ElapsedMsec() As Long
        Get
            Return mWatch.ElapsedMilliseconds
        End Get
    End Property

    Public ReadOnly Property IsTiming() As Boolean
        Get
            Return mWatch.IsRunning
        End Get
    End Property

    Public Sub Start()
        mWatch.Reset()
        mWatch.Start()
    End Sub

    Public Sub [Stop]()
        mWatch.Stop()
    End Sub

    Public Sub Reset()
        mWatch.Reset()
    End Sub

End Class
