' Draws a pump symbol: a filled ellipse in the top two thirds of the control standing on an
' outlined trapezoid base, with the ellipse's fill colour driven by active-condition states.
' SetPumpPaths rebuilds the fill path and two outline paths from the size and pen width whenever
' SetPaths runs, which happens at construction, on resize and on OutlineWidth changes. PaintPaths
' fills the ellipse and then strokes the outlines over it. The ActiveStatesReadComplete handler
' and Flash share mActiveStates and mblnFlashOn to choose the fill colour, and Flash stays inert
' until the handler has stored a non-empty list.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D

Imports Privelin.IOS4.Classes

Public Class HMIGraphicPump
    Inherits HMIGraphicBase
    Implements IHMIControlFlash

#Region "Class Level Declarations"

    'Brushes
    Private mOutlineBrush As SolidBrush
    ''' <summary>
    ''' This brush fills only mPathPump, the ellipse. The base lines are stroked and never filled.
    ''' </summary>
    Private mPumpBrush As SolidBrush

    Private mPen As Pen

    'Control Paths
    Private mPathOutline() As GraphicsPath
    ''' <summary>
    ''' This path holds the same ellipse as mPathOutline(0), kept separately so it can be filled
    ''' independently of the outline strokes.
    ''' </summary>
    Private mPathPump As GraphicsPath

#End Region

#Region "Public Properties"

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
            ' Changing the outline colour does not alter geometry, so the paths are not rebuilt.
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
            ' The pen width must be updated before SetPaths, because SetPumpPaths derives its
            ' insets from mPen.Width.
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
            ' Adopt the new inactive colour only while the ellipse still shows the previous one,
            ' so an active-state colour being displayed is not overwritten.
            If prevFill.Equals(mPumpBrush.Color) Then
                mPumpBrush.Color = value
                Invalidate()
            End If
        End Set
    End Property

    'Property used to define and control the active regions on a graphic object 
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("HMI - Tag Info")> _
    Public ReadOnly Property PumpActiveDefinitions() As List(Of HMIActiveConditionDefinition)
        Get
            Return MyBase.ActiveDefinitions.Item(mCONST_ACTIVEKEY)
        End Get
    End Property

#End Region

#Region "Public Methods"

    Private mCONST_ACTIVEKEY As String = "PumpActive"

    ''' <summary>
    ''' Registers a single empty definition list under the pump key, creates all paths and builds
    ''' them at once from the initial size. The immediate PaintPaths call draws onto a temporary
    ''' Graphics from CreateGraphics, which is disposed right after.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Set up the accepted key list
        ActiveDefinitions.Clear()

        Dim conditionalMap As New List(Of HMIActiveConditionDefinition)
        Me.ActiveDefinitions.Add(mCONST_ACTIVEKEY, conditionalMap)

        'Prepare bitmap
        SetStyle(ControlStyles.UserPaint, True)

        'Prepare brushes
        mOutlineBrush = New SolidBrush(Me.OutlineColor)

        'Prepare pen
        mPen = New Pen(Me.OutlineColor, Me.OutlineWidth)

        'Prepare fill
        mPumpBrush = New SolidBrush(Me.InactiveColor)

        'Prepare paths
        ReDim mPathOutline(1)
        mPathOutline(0) = New GraphicsPath
        mPathOutline(1) = New GraphicsPath
        mPathPump = New GraphicsPath

        SetPaths()

        Dim grph As Graphics
        grph = Me.CreateGraphics

        PaintPaths(grph)

        grph.Dispose()
    End Sub

    ''' <summary>
    ''' Releases every GDI+ object this control created, including the separate fill path, but only
    ''' when disposing explicitly.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            mOutlineBrush.Dispose()
            mPumpBrush.Dispose()
            mPen.Dispose()
            mPathPump.Dispose()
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
        ' All paths are cleared before rebuilding because the Add calls in SetPumpPaths append to
        ' existing figures.
        For Each path In mPathOutline
            path.Reset()
        Next
        mPathPump.Reset()

        SetPumpPaths()
    End Sub

    ''' <summary>
    ''' The fill comes first so the outline strokes draw on top of its edge. Antialiasing is
    ''' switched on after the fill, so on a fresh Graphics only the outlines are smoothed.
    ''' </summary>
    Private Sub PaintPaths(ByVal grph As Graphics)
        grph.FillPath(mPumpBrush, mPathPump)
        grph.SmoothingMode = SmoothingMode.AntiAlias

        For Each path As GraphicsPath In mPathOutline
            grph.DrawPath(mPen, path)
        Next
    End Sub

    ''' <summary>
    ''' The ellipse spans the full width and CInt(2*h/3) of the height. The base runs from a point
    ''' at fractions k1 and k2 of the inset size, down to the bottom-left, across the bottom, and up
    ''' to the mirrored point at 1-k1. For example, w=100, h=90 and pen 2 give pMin=pMax=1, an
    ''' ellipse (1,1,98,58), and base points (24,55), (1,89), (99,89) and (74,55), so the base tops
    ''' sit inside the ellipse.
    ''' </summary>
    Private Sub SetPumpPaths()
        Dim k1 As Single = 0.248
        Dim k2 As Single = 0.622
        Dim p As Single = mPen.Width
        Dim w As Integer = Me.Width
        Dim h As Integer = Me.Height
        Dim pMin As Integer = Math.Floor(p / 2)
        Dim pMax As Integer = Math.Ceiling(p / 2)

        mPathPump.AddEllipse(New Rectangle(pMin, pMin, w - pMin - pMax, CInt(2 * h / 3) - pMin - pMax))
        mPathOutline(0).AddEllipse(New Rectangle(pMin, pMin, w - pMin - pMax, CInt(2 * h / 3) - pMin - pMax))

        Dim p1 As New Point(CInt(k1 * (w - pMin - pMax)), CInt(k2 * (h - pMin - pMax)))
        Dim p2 As New Point(pMin, h - pMax)
        mPathOutline(1).AddLine(p1, p2)

        p1 = p2
        ' The bottom edge reuses the Y of the previous point, keeping it horizontal at h - pMax.
        p2 = New Point(w - pMax, p1.Y)
        mPathOutline(1).AddLine(p1, p2)

        p1 = p2
        p2 = New Point(CInt((1.0F - k1) * (w - pMin - pMax)), CInt(k2 * (h - pMin - pMax)))
        mPathOutline(1).AddLine(p1, p2)
    End Sub

    Private Sub HMIGraphicPump_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        SetPaths()
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' The base paint runs first, then the pump is drawn over it.
        MyBase.OnPaint(e)
        PaintPaths(e.Graphics)
    End Sub


#End Region

    Private mblnFlashOn As Boolean = False

    Private mActiveStates As List(Of HMIActiveConditionDefinition)

    Private Sub HMIGraphicPump_ActiveStatesReadComplete(ByVal sender As HMIGraphicBase, ByVal activeList As System.Collections.Generic.List(Of HMIActiveConditionDefinition)) Handles Me.ActiveStatesReadComplete
        mActiveStates = activeList

        ' InactiveColor is the result when the list is missing or empty.
        Dim colorNeeded As Color = Me.InactiveColor

        Debug.Assert(Not mActiveStates Is Nothing AndAlso mActiveStates.Count > 0, "Active Definitions Not Defined properly")

        If mActiveStates IsNot Nothing AndAlso mActiveStates.Count > 0 Then
            ' A non-flashing first entry shows its colour. For a flashing one, the on phase shows
            ' entry 0 and the off phase shows entry 1 if present, otherwise InactiveColor.
            If Not mActiveStates(0).Flash Then
                colorNeeded = mActiveStates(0).Color
            ElseIf mblnFlashOn Then 'Static state 1 and flashOn
                colorNeeded = mActiveStates(0).Color
            ElseIf mActiveStates.Count > 1 Then 'Second Static State
                colorNeeded = mActiveStates(1).Color
            End If
        End If

        If Not mPumpBrush.Color.Equals(colorNeeded) Then
            mPumpBrush.Color = colorNeeded
            Invalidate()
        End If
    End Sub

    ''' <summary>
    ''' Only a list whose first entry flashes is animated here. The off phase uses entry 1's colour
    ''' when present, otherwise InactiveFlashColor if set, and otherwise InactiveColor.
    ''' </summary>
    Public Sub Flash(ByVal flashOn As Boolean) Implements IHMIControlFlash.Flash
        mblnFlashOn = flashOn

        If mActiveStates IsNot Nothing AndAlso mActiveStates.Count <> 0 AndAlso mActiveStates(0).Flash Then

            Dim colorNeeded As Color
            Dim cTemp As Color

            colorNeeded = Me.InactiveColor
            cTemp = Me.InactiveFlashColor
            ' Comparing the Color structure to Nothing checks for its default value, meaning no
            ' flash colour has been chosen.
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

            cTemp = mPumpBrush.Color
            ' The repaint is skipped when the colour is unchanged, so repeated Flash calls with
            ' the same phase cause no redraw.
            If Not cTemp.Equals(colorNeeded) Then
                mPumpBrush.Color = colorNeeded
                Invalidate()
            End If
        End If
    End Sub


End Class
