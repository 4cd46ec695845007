' Draws a probe-shaped HMI graphic from four rectangles and recolours its interior from the
' active-condition list that the base class reports. SetProbePaths rebuilds the single outline
' path from the current size and pen width whenever Resize or OutlineWidth calls SetPaths. OnPaint
' fills and strokes that path, then clips the control's Region to the probe silhouette. The
' ActiveStatesReadComplete handler stores the list and picks a colour, and Flash later switches
' between the first two entries' colours when the first entry is marked to flash. Both share
' mblnFlashOn and mActiveStates, so Flash does nothing until the handler has stored a non-empty
' list.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D

Imports Privelin.IOS4

Public Class HMIGraphicProbe
    Inherits HMIGraphicBase
    Implements IHMIControlFlash


#Region "Class Level Declarations"

    'Brushes
    Private mOutlineBrush As SolidBrush
    ''' <summary>
    ''' Fills the probe body, and its colour is the state indicator. InactiveColor, the
    ''' active-states handler and Flash each change it, and each repaints only when the colour
    ''' actually differs.
    ''' </summary>
    Private mInteriorBrush As SolidBrush
    ''' <summary>
    ''' Its width is read by SetProbePaths to inset every rectangle, so it must be current before
    ''' the paths are rebuilt.
    ''' </summary>
    Private mPen As Pen

    'Control Paths
    Private mPathOutline() As GraphicsPath

    Private miosServer As Main
    Private WithEvents mioTagToRead As ITag

#End Region

#Region "Public Properties"

    Private mstrTagToRead As String

    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    <Category("Appearance")> _
    Public Shadows ReadOnly Property Orientation() As HMIGraphicOrientation
        Get
            Return MyBase.Orientation
        End Get
    End Property

    'Outline
    <Category("Appearance")> _
    Public Overrides Property OutlineColor() As System.Drawing.Color
        Get
            Return MyBase.OutlineColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            MyBase.OutlineColor = value
            mOutlineBrush.Color = value
            ' Only colours change here, so the existing paths are kept and a repaint is enough.
            mPen.Color = value
            Invalidate()
        End Set
    End Property

    <Category("Appearance")> _
    Public Overrides Property OutlineWidth() As Integer
        Get
            Return MyBase.OutlineWidth
        End Get
        Set(ByVal value As Integer)
            MyBase.OutlineWidth = value
            ' The pen width is set before SetPaths because SetProbePaths reads mPen.Width to
            ' compute the half-pen insets.
            mPen.Width = value
            SetPaths()
            Invalidate()
        End Set
    End Property

    'Fill
    <Category("Appearance")> _
    Public Overrides Property InactiveColor() As System.Drawing.Color
        Get
            Return MyBase.InactiveColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Dim prevFill As Color = MyBase.InactiveColor
            MyBase.InactiveColor = value
            ' Follow the new inactive colour only if the interior is still showing the old one.
            ' For example, if an active state has made the interior red and InactiveColor changes
            ' from grey to blue, the interior stays red.
            If prevFill.Equals(mInteriorBrush.Color) Then
                mInteriorBrush.Color = value
                Invalidate()
            End If
        End Set
    End Property

    'Property used to define and control the active regions on a graphic object 
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("HMI - Active Definition Info")> _
    Public ReadOnly Property ActiveDefinitions() As List(Of HMIActiveConditionDefinition)
        Get
            Return MyBase.ActiveDefinitions.Item(MCONST_ACTIVEKEY)
        End Get
    End Property



#End Region

#Region "Public Methods"

    Private mCONST_ACTIVEKEY As String = "ProbeActive"

    ''' <summary>
    ''' Replaces any base-class definitions with one empty list under the probe key, so the
    ''' ActiveDefinitions property finds its entry. The single outline path starts empty and gets
    ''' its geometry when Resize or OutlineWidth calls SetPaths.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Set up the accepted key list
        MyBase.ActiveDefinitions.Clear()

        Dim conditionalMap As New List(Of HMIActiveConditionDefinition)
        MyBase.ActiveDefinitions.Add(mCONST_ACTIVEKEY, conditionalMap)

        'Prepare bitmap
        SetStyle(ControlStyles.UserPaint, True)

        'Prepare brushes
        mInteriorBrush = New SolidBrush(Me.InactiveColor)
        mOutlineBrush = New SolidBrush(Me.OutlineColor)

        'Prepare pen
        mPen = New Pen(Me.OutlineColor, Me.OutlineWidth)

        'Prepare paths
        ReDim mPathOutline(0)
        For i As Integer = 0 To 0
            mPathOutline(i) = New GraphicsPath
        Next
    End Sub

    ''' <summary>
    ''' Brushes, pen and paths are released only on explicit disposal; when disposing is False, only
    ''' the base class runs.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            mOutlineBrush.Dispose()
            mInteriorBrush.Dispose()
            mPen.Dispose()
            For Each disposable As IDisposable In mPathOutline
                disposable.Dispose()
            Next
        End If
        MyBase.Dispose(disposing)
    End Sub
#End Region

#Region "Private Methods"

    Private Sub SetPaths()
        Dim path As GraphicsPath
        ' AddRectangle appends, so each path is cleared first; otherwise a resize would stack the
        ' old geometry under the new.
        For Each path In mPathOutline
            path.Reset()
        Next

        SetProbePaths()
    End Sub

    ''' <summary>
    ''' Splits the width into sevenths: a stem from 0 to 2/7 that is a quarter of the height tall, a
    ''' body from 2/7 to 5/7 that is half the height tall, and a full-height head from 5/7 with a
    ''' second rectangle from 6/7. Each rectangle is inset by half the pen width. For example, w=70,
    ''' h=80 and pen 3 give pMin 1 and pMax 2, and the rectangles (1,31,21,17), (21,21,30,37),
    ''' (51,1,17,77) and (61,1,7,77).
    ''' </summary>
    Private Sub SetProbePaths()
        Dim p As Single = mPen.Width
        Dim w As Integer = Me.Width
        Dim h As Integer = Me.Height
        Dim pMin As Integer = Math.Floor(p / 2)
        Dim pMax As Integer = Math.Ceiling(p / 2)

        mPathOutline(0).AddRectangle(New Rectangle(pMin, (3 * h) \ 8 + pMin, (2 * w \ 7) + pMin, (h \ 4) - pMin - pMax))
        mPathOutline(0).AddRectangle(New Rectangle((2 * w \ 7) + pMin, (h \ 4) + pMin, (5 * w \ 7) - (2 * w \ 7), (h \ 2) - pMin - pMax))
        mPathOutline(0).AddRectangle((New Rectangle((5 * w \ 7) + pMin, pMin, w - (5 * w \ 7) - pMin - pMax, h - pMin - pMax)))
        mPathOutline(0).AddRectangle(New Rectangle((6 * w \ 7) + pMin, pMin, w - (6 * w \ 7) - pMin - pMax, h - pMin - pMax))
    End Sub

    Private Sub PaintPaths(ByVal grph As Graphics)


        For Each path As GraphicsPath In mPathOutline
            grph.FillPath(mInteriorBrush, path)
            grph.DrawPath(mPen, path)
        Next

    End Sub

    Private Sub HMIGraphicProbe_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        SetPaths()
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Smoothing is set before PaintPaths so both the fill and the strokes are antialiased.
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias

        PaintPaths(e.Graphics)

        Dim region As Region
        Dim path As GraphicsPath = New GraphicsPath
        ' The silhouette is the body band (left 5/7, from h/4 to 3h/4) plus the full-height head.
        ' The stem falls inside the band, so assigning the Region hides everything outside the
        ' probe shape.
        path.AddRectangles(New Rectangle() {New Rectangle(0, Me.Height \ 4, 5 * Me.Width \ 7, Me.Height \ 2), New Rectangle(5 * Me.Width \ 7, 0, Me.Width - (5 * Me.Width \ 7), Me.Height)})
        region = New Region(path)

        Me.Region = region
        ' The Region is built from the path, so the path is not needed after that point.
        path.Dispose()

    End Sub


#End Region

    Private mblnFlashOn As Boolean = False

    ''' <summary>
    ''' This is the list last delivered by ActiveStatesReadComplete and is read later by Flash.
    ''' </summary>
    Private mActiveStates As List(Of HMIActiveConditionDefinition)

    ''' <summary>
    ''' Picks the colour: no entries gives InactiveColor, and a first entry that does not flash
    ''' gives its colour. If the first entry flashes, the result is its colour while the flash is
    ''' on, otherwise the second entry's colour, otherwise InactiveColor.
    ''' </summary>
    Private Sub HMIGraphicProbe_ActiveStatesReadComplete(ByVal sender As HMIGraphicBase, ByVal activeList As System.Collections.Generic.List(Of HMIActiveConditionDefinition)) Handles Me.ActiveStatesReadComplete
        mActiveStates = activeList

        Dim colorNeeded As Color = Me.InactiveColor
        Debug.Assert(Not mActiveStates Is Nothing AndAlso mActiveStates.Count > 0, "Active Definitions Not Defined properly")

        If mActiveStates IsNot Nothing AndAlso mActiveStates.Count > 0 Then
            If Not mActiveStates(0).Flash Then
                colorNeeded = mActiveStates(0).Color
            ElseIf mblnFlashOn Then 'Static state 1 and flashOn
                colorNeeded = mActiveStates(0).Color
            ElseIf mActiveStates.Count > 1 Then 'Second Static State
                colorNeeded = mActiveStates(1).Color
            End If
        End If

        If Not mInteriorBrush.Color.Equals(colorNeeded) Then
            mInteriorBrush.Color = colorNeeded
            Invalidate()
        End If
    End Sub


    ''' <summary>
    ''' Acts only when the first active entry is marked to flash. The on phase shows entry 0's
    ''' colour, and the off phase shows entry 1's colour if it exists. With a single entry, the off
    ''' phase falls back to InactiveFlashColor, or to InactiveColor when that is unset.
    ''' </summary>
    Public Sub Flash(ByVal flashOn As Boolean) Implements IHMIControlFlash.Flash
        mblnFlashOn = flashOn

        If mActiveStates IsNot Nothing AndAlso mActiveStates.Count <> 0 AndAlso mActiveStates(0).Flash Then

            Dim colorNeeded As Color
            Dim cTemp As Color

            colorNeeded = Me.InactiveColor
            cTemp = Me.InactiveFlashColor
            ' Color is a structure, so comparing it to Nothing tests for the default Color value.
            ' Only a set InactiveFlashColor replaces the inactive fallback.
            If cTemp = Nothing Then
                'Do nothing
            Else
                colorNeeded = Me.InactiveFlashColor
            End If

            If mblnFlashOn Then 'Static state 1 and flashOn
                colorNeeded = mActiveStates(0).Color
            ElseIf mActiveStates.Count > 1 Then 'Second Static State
                colorNeeded = mActiveStates(1).Color
            End If

            cTemp = mInteriorBrush.Color
            If Not cTemp.Equals(colorNeeded) Then
                mInteriorBrush.Color = colorNeeded
                Invalidate()
            End If
        End If
    End Sub


End Class
