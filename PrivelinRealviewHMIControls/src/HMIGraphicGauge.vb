' Draws an HMI gauge shaped as an ellipse with one straight line running to a control edge, placed
' according to Orientation and filled with a colour chosen from active condition definitions.
' Unlike a shape built during painting, the geometry is cached in mPathOutline and rebuilt by
' SetPaths whenever Orientation, OutlineWidth or the size changes; OnPaint only fills and strokes
' the cached paths. The constructor registers a "GaugeActive" list in the base ActiveDefinitions.
' ActiveStatesReadComplete stores the reported states and sets the fill colour, Flash alternates
' it, and both use InactiveFlashColor, when set, as the flash-off colour if there is no second
' state.
Option Strict On
Option Explicit On
Option Infer On

Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.Control

Public Class HMIGraphicGauge

    Inherits HMIGraphicBase
    Implements IHMIControlFlash

#Region " Private Members "

    Private mOutlineBrush As SolidBrush
    ''' <summary>
    ''' Fill brush, Gray until the first read, then recoloured in place by the read handler and
    ''' Flash.
    ''' </summary>
    Private mInsideBrush As SolidBrush
    ''' <summary>
    ''' Cached pen whose Color and Width the outline setters change in place; SetGaugePaths reads
    ''' its Width to inset the geometry.
    ''' </summary>
    Private mPen As Pen
    ''' <summary>
    ''' Cached outline paths in absolute pixels: SetPaths resets and refills them, and PaintPaths
    ''' fills and strokes each one.
    ''' </summary>
    Private mPathOutline() As GraphicsPath

    Private mblnFlashOn As Boolean = False

    ''' <summary>
    ''' Nothing until the first ActiveStatesReadComplete; Flash exits while it is Nothing or empty.
    ''' </summary>
    Private mActiveStates As List(Of HMIActiveConditionDefinition)

    Private MCONST_ACTIVEKEY As String = "GaugeActive"

#End Region

#Region " Delegates "

#End Region

#Region " Constructors "

    Public Sub New()
        MyBase.New()

        mActiveStates = Nothing

        MyBase.ActiveDefinitions.Clear()

        'make sure paths are set up
        Dim actDef As New List(Of HMIActiveConditionDefinition)
        MyBase.ActiveDefinitions.Add(MCONST_ACTIVEKEY, actDef)


        ' With UserPaint set, the control's drawing is done by OnPaint.
        Me.setstyle(ControlStyles.UserPaint, True)

        ' Pen and brush take the base outline values here; later changes reach them only through
        ' the overridden setters.
        mOutlineBrush = New SolidBrush(OutlineColor)
        mPen = New Pen(OutlineColor, OutlineWidth)
        mInsideBrush = New SolidBrush(System.Drawing.Color.Gray)

        ' ReDim with upper bound 0 makes a one-element array, and the loop fills it so SetPaths
        ' and PaintPaths never meet Nothing.
        ReDim mPathOutline(0)
        Dim idx As Integer
        For idx = 0 To mPathOutline.Length - 1
            mPathOutline(idx) = New GraphicsPath
        Next

    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            mOutlineBrush.Dispose()
            mInsideBrush.Dispose()
            mPen.Dispose()
            For Each disposable As IDisposable In mPathOutline
                disposable.Dispose()
            Next
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

#Region " Public Properties "

    <Category("Appearance")> _
    <Description("The orientation of the bottle graphic")> _
    Public Overrides Property Orientation As HMIGraphicOrientation
        Get
            Return MyBase.Orientation
        End Get
        Set(value As HMIGraphicOrientation)
            MyBase.Orientation = value
            ' The geometry is cached, so it must be rebuilt before the repaint; Invalidate alone
            ' would redraw the old shape.
            SetPaths()
            Invalidate()
        End Set
    End Property

    <Category("Appearance")>
    Public Overrides Property OutlineColor As System.Drawing.Color
        Get
            Return MyBase.OutlineColor
        End Get
        Set(value As System.Drawing.Color)
            MyBase.OutlineColor = value
            mOutlineBrush.Color = value
            mPen.Color = value
            Invalidate()
        End Set
    End Property

    <Category("Appearance")>
    Public Overrides Property OutlineWidth As Integer
        Get
            Return MyBase.OutlineWidth
        End Get
        Set(value As Integer)
            MyBase.OutlineWidth = value
            ' The pen width is set before SetPaths because SetGaugePaths reads mPen.Width for its
            ' insets.
            mPen.Width = value
            SetPaths()
            Invalidate()
        End Set
    End Property


    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    <Category("HMI - Active Definition Info")> _
    Public ReadOnly Property ActiveDefinitions() As List(Of HMIActiveConditionDefinition)
        Get
            Return MyBase.ActiveDefinitions(MCONST_ACTIVEKEY)
        End Get
    End Property

#End Region

#Region " Private and Helper Functions "

    ''' <summary>
    ''' Reset empties each path first; otherwise AddEllipse and AddLine would append to the old
    ''' geometry and both shapes would be drawn.
    ''' </summary>
    Private Sub SetPaths()

        For Each pth As GraphicsPath In mPathOutline
            pth.Reset()
        Next

        SetGaugePaths()
    End Sub

    ''' <summary>
    ''' The ellipse fills two thirds of one dimension and the line crosses the remaining third to
    ''' the edge. LeftToRight example, 90x60 with pen 2: ellipse at (1,1) sized 86x40, line at x=43
    ''' from y=40 to y=60.
    ''' </summary>
    Private Sub SetGaugePaths()

        Dim w As Single = mPen.Width
        Dim awidth As Integer = Me.Width
        Dim aheight As Integer = Me.Height

        Dim OutlineWidthOffsetBig = CType(Math.Floor(w / 2), Integer)
        Dim OutlineWidthOffsetSmall = CType(Math.Ceiling(w / 2), Integer)

        Select Case Me.Orientation
            Case HMIGraphicOrientation.LeftToRight
                Me.mPathOutline(0).AddEllipse(New Rectangle(OutlineWidthOffsetBig, OutlineWidthOffsetBig, CInt(awidth - (w * 2)), CInt(((aheight * 2) / 3))))
                Me.mPathOutline(0).AddLine(CInt(((awidth - (w * 2))) / 2), CInt(((aheight * 2) / 3)), CInt(((awidth - (w * 2))) / 2), aheight)


            ' Ellipse in the lower two thirds with the line coming down from the top; same 90x60
            ' example: ellipse at (1,20) sized 86x36, line at x=43 from y=1 to y=20.
            Case HMIGraphicOrientation.RightToLeft
                Me.mPathOutline(0).AddEllipse(New Rectangle(OutlineWidthOffsetBig, CInt((aheight / 3)), CInt(awidth - (w * 2)), CInt(((aheight * 2) / 3) - (w * 2))))
                Me.mPathOutline(0).AddLine(CInt(((awidth - (w * 2))) / 2), OutlineWidthOffsetBig, CInt(((awidth - (w * 2))) / 2), CInt((aheight / 3)))

            ' Ellipse over the left two thirds of the width, with the line running from x=2/3
            ' width at mid-height to the right edge.
            Case HMIGraphicOrientation.TopToBottom
                Me.mPathOutline(0).AddEllipse(New Rectangle(OutlineWidthOffsetBig, OutlineWidthOffsetBig, CInt(((awidth * 2) / 3)), CInt(aheight - (w * 2))))
                Me.mPathOutline(0).AddLine(CInt(((awidth * 2) / 3)), CInt(((aheight - (w * 2))) / 2), awidth, CInt(((aheight - (w * 2))) / 2))

            ' Ellipse over the right two thirds, with the line running from the left inset to
            ' x=width/3 at mid-height.
            Case HMIGraphicOrientation.BottomToTop
                Me.mPathOutline(0).AddEllipse(New Rectangle(CInt(awidth / 3), OutlineWidthOffsetBig, CInt(((awidth * 2) / 3) - (w * 2)), CInt(aheight - (w * 2))))
                Me.mPathOutline(0).AddLine(OutlineWidthOffsetBig, CInt(((aheight - (w * 2))) / 2), CInt(awidth / 3), CInt(((aheight - (w * 2))) / 2))

        End Select

    End Sub

    ''' <summary>
    ''' Each path is filled before it is stroked so the outline lies over the fill.
    ''' </summary>
    Private Sub PaintPaths(ByVal grph As Graphics)

        Dim pth As GraphicsPath

        For Each pth In mPathOutline
            grph.FillPath(mInsideBrush, pth)
            grph.DrawPath(mPen, pth)
        Next

    End Sub

    ''' <summary>
    ''' Paths are stored in pixel coordinates, so a resize must rebuild them before the repaint.
    ''' </summary>
    Private Sub HMIGraphicGauge_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        SetPaths()
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)

        ' Anti-aliasing applies to this paint's Graphics and smooths the ellipse edge.
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias

        PaintPaths(e.Graphics)

    End Sub


#End Region

#Region " IHMIControlFlash Implementation "

    ''' <summary>
    ''' Call from owner container class to flash graphic (gauge)
    ''' </summary>
    ''' <param name="flashOn"></param>
    ''' <remarks></remarks>
    Public Sub Flash(ByVal flashOn As Boolean) Implements IHMIControlFlash.Flash

        ' The phase is stored before the early exit so the read handler uses it later.
        mblnFlashOn = flashOn

        'just fill with flash color
        If mActiveStates Is Nothing OrElse mActiveStates.Count = 0 OrElse mActiveStates(0).Flash = False Then
            Exit Sub
        End If

        'get new color
        Dim col As Color = MyBase.InactiveColor

        ' Nothing for a Color structure is its default value, Color.Empty, so this tests whether
        ' InactiveFlashColor has been set.
        If (Me.InactiveFlashColor <> Nothing) Then
            col = MyBase.InactiveFlashColor
        End If

        If mblnFlashOn Then
            col = mActiveStates(0).Color
        ElseIf mActiveStates.Count > 1 Then
            col = mActiveStates(1).Color
        End If

        'if new color different than current color
        'update graphic
        If mInsideBrush.Color <> col Then
            mInsideBrush.Color = col
            Invalidate()
        End If


    End Sub

    ''' <summary>
    ''' Same colour rules as Flash.
    ''' </summary>
    Private Sub HMIGraphicGauge_ActiveStatesReadComplete(ByVal sender As HMIGraphicBase, ByVal activeList As System.Collections.Generic.List(Of HMIActiveConditionDefinition)) Handles Me.ActiveStatesReadComplete

        ' Unlike Flash, a non-flashing first state sets its colour here. Example: only [Red
        ' flashing] with flash off gives InactiveFlashColor if it is set, otherwise InactiveColor.
        mActiveStates = activeList

        'get new color
        Dim col As Color = MyBase.InactiveColor

        If mActiveStates IsNot Nothing AndAlso mActiveStates.Count > 0 Then

            If mActiveStates(0).Flash = False Then
                col = mActiveStates(0).Color
            Else
                'if flashing just set to color based on mblnFlashOn
                If mblnFlashOn Then
                    col = mActiveStates(0).Color
                ElseIf mActiveStates.Count > 1 Then
                    col = mActiveStates(1).Color
                ElseIf (Me.InactiveFlashColor <> Nothing) Then
                    col = MyBase.InactiveFlashColor
                End If
            End If
        End If

        'update graphic
        If mInsideBrush.Color.Equals(col) = False Then
            ' Changed and redrawn only when the colour differs, so unchanged reads cause no
            ' repaint.
            mInsideBrush.Color = col
            Invalidate()
        End If


    End Sub

#End Region


End Class
