Imports System.Reflection
Imports Privelin.IOS4

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What every test stands on: an IOS4 Main loaded from HMITestConfig.xml (its PLC is the stand-in
''' of the comm control), a form showing the controls, and a message loop pumped until reads end.
''' </summary>
Friend Module Plant

    Friend Function LoadIOS() As Main
        Dim ios As New Main()
        ios.LoadFromXML(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "HMITestConfig.xml"))
        Return ios
    End Function

    Friend Function ShowOnForm(ByVal ParamArray controls() As Control) As Form
        Dim frm As New Form With {.Width = 640, .Height = 480}
        frm.Controls.AddRange(controls)
        frm.Show()
        Return frm
    End Function

    ''' <summary>Runs the message loop until the condition holds; False after the timeout.</summary>
    Friend Function PumpUntil(ByVal condition As Func(Of Boolean), Optional ByVal timeoutMs As Integer = 5000) As Boolean
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do Until condition()
            If sw.ElapsedMilliseconds > timeoutMs Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(2)
        Loop
        Return True
    End Function

    Friend Sub Pump(ByVal ms As Integer)
        PumpUntil(Function() False, ms)
    End Sub

    ''' <summary>Writes a value into the PLC through the tag and waits for the write to end.</summary>
    Friend Sub Put(ByVal ios As Main, ByVal tagName As String, ByVal value As String)
        Dim tag As ITag = ios.Tags(tagName)
        tag.Write(value)
        Assert.True(PumpUntil(Function() Not tag.IsWritePending), "write of " & tagName)
    End Sub

    ''' <summary>Reads the tag from the PLC, once a write pending on it has ended, and gives its value.</summary>
    Friend Function Fetch(ByVal ios As Main, ByVal tagName As String) As String
        Dim tag As ITag = ios.Tags(tagName)
        Assert.True(PumpUntil(Function() Not tag.IsWritePending), "write of " & tagName)
        Dim done As Boolean = False
        Dim handler As ITag.ReadCompleteEventHandler = Sub(s, e) done = True
        AddHandler tag.ReadComplete, handler
        tag.Read()
        Assert.True(PumpUntil(Function() done), "read of " & tagName)
        RemoveHandler tag.ReadComplete, handler
        Return tag.Value
    End Function

    ''' <summary>A mouse click as the control's own OnClick sees it.</summary>
    Friend Sub ClickOn(ByVal ctrl As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ctrl, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>A key typed into the control, as its KeyPress handlers see it.</summary>
    Friend Sub PressKey(ByVal ctrl As Control, ByVal key As Char)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ctrl, New Object() {New KeyPressEventArgs(key)})
    End Sub

    ''' <summary>The control as it paints itself.</summary>
    Friend Function Snapshot(ByVal ctrl As Control) As Bitmap
        Dim bmp As New Bitmap(ctrl.Width, ctrl.Height)
        ctrl.DrawToBitmap(bmp, New Rectangle(0, 0, ctrl.Width, ctrl.Height))
        Return bmp
    End Function

    Friend Function CentreColor(ByVal ctrl As Control) As Color
        Using bmp As Bitmap = Snapshot(ctrl)
            Return bmp.GetPixel(ctrl.Width \ 2, ctrl.Height \ 2)
        End Using
    End Function

    Friend Function Shows(ByVal ctrl As Control, ByVal color As Color) As Boolean
        Using bmp As Bitmap = Snapshot(ctrl)
            For x As Integer = 0 To bmp.Width - 1
                For y As Integer = 0 To bmp.Height - 1
                    If bmp.GetPixel(x, y).ToArgb() = color.ToArgb() Then Return True
                Next
            Next
        End Using
        Return False
    End Function

    ''' <summary>Answers "No" (or closes) each message box shown while the action runs; gives their count.</summary>
    Friend Function AnswerNo(ByVal action As Action) As Integer
        Dim answered As New HashSet(Of Form)
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub(s, e)
                                 For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                     If f.Modal AndAlso answered.Add(f) Then f.DialogResult = DialogResult.No
                                 Next
                             End Sub
        tmr.Start()
        Try
            action()
        Finally
            tmr.Dispose()
        End Try
        Return answered.Count
    End Function

End Module
