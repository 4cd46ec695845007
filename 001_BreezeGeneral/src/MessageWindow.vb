''' <summary>
''' A window listing messages. Entries can be added while it is hidden; closing it only hides it,
''' so Show brings it back with every entry kept.
''' </summary>
Public Class MessageWindow
    Inherits System.Windows.Forms.Form

    Private mText As New RichTextBox

    Public Sub New()
        Me.Text = "Messages"
        Me.ClientSize = New Size(600, 300)
        Me.ShowInTaskbar = False
        mText.Dock = DockStyle.Fill
        mText.ReadOnly = True
        mText.WordWrap = False
        Me.Controls.Add(mText)
    End Sub

    Public Sub AddEntry(ByVal msg As String)
        AddEntry(msg, mText.ForeColor)
    End Sub

    Public Sub AddEntry(ByVal msg As String, ByVal textColor As Color)
        If mText.InvokeRequired Then
            mText.BeginInvoke(New Action(Of String, Color)(AddressOf AddEntry), msg, textColor)
            Return
        End If
        mText.SelectionStart = mText.TextLength
        mText.SelectionLength = 0
        mText.SelectionColor = textColor
        mText.AppendText(Now.ToString("HH:mm:ss") & "  " & msg & vbLf)
        mText.ScrollToCaret()
    End Sub

    Public Sub ClearEntries()
        mText.Clear()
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
