''' <summary>
''' A window listing messages. Entries can be added while it is hidden; closing it only hides it,
''' so Show brings it back with every entry kept.
''' </summary>
Public Class MessageWindow
    Inherits System.Windows.Forms.Form

    ''' <summary>One item per entry: its text and its colour.</summary>
    Private mList As New ListBox

    Public Sub New()
        Me.Text = "Messages"
        Me.ClientSize = New Size(600, 300)
        Me.ShowInTaskbar = False
        mList.Dock = DockStyle.Fill
        mList.DrawMode = DrawMode.OwnerDrawFixed
        mList.HorizontalScrollbar = True
        mList.IntegralHeight = False
        AddHandler mList.DrawItem, AddressOf DrawEntry
        Me.Controls.Add(mList)
    End Sub

    Public Sub AddEntry(ByVal msg As String)
        AddEntry(msg, SystemColors.WindowText)
    End Sub

    Public Sub AddEntry(ByVal msg As String, ByVal textColor As Color)
        If mList.InvokeRequired Then
            mList.BeginInvoke(New Action(Of String, Color)(AddressOf AddEntry), msg, textColor)
            Return
        End If
        Dim entry As New KeyValuePair(Of String, Color)(Now.ToString("HH:mm:ss") & "  " & msg, textColor)
        mList.TopIndex = mList.Items.Add(entry)
    End Sub

    Public Sub ClearEntries()
        mList.Items.Clear()
    End Sub

    Private Sub DrawEntry(ByVal sender As Object, ByVal e As DrawItemEventArgs)
        e.DrawBackground()
        If e.Index < 0 Then Return
        Dim entry As KeyValuePair(Of String, Color) = CType(mList.Items(e.Index), KeyValuePair(Of String, Color))
        TextRenderer.DrawText(e.Graphics, entry.Key, e.Font, e.Bounds.Location, entry.Value)
    End Sub

    ''' <summary>
    ''' Handler for MessageRaising.Message: errors and warnings (low two bits of the category) in red.
    ''' </summary>
    Public Sub AddCiscoEventMessage(ByVal sender As Object, ByVal e As MessageEventArgs)
        If (CInt(e.Category) And 3) <> 0 Then
            AddEntry(e.TextAndCategory, Color.Red)
        Else
            AddEntry(e.TextAndCategory)
        End If
    End Sub

    Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
        MyBase.OnFormClosing(e)
    End Sub

End Class
