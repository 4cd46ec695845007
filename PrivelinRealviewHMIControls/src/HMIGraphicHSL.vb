' Draws an HMI status control as two horizontal bars, one in the upper third and one in the lower
' third of the control, both filled with a colour chosen from active condition definitions. Each
' OnPaint rebuilds both bars from the current size and outline width, fills and strokes them, and
' sets the control's Region to two bands so that the strip between the bars is not part of the
' control. The constructor registers an "HSLActive" list in the base ActiveDefinitions and starts
' the shared interior brush in InactiveColor. ActiveStatesReadComplete and Flash recolour that
' brush in place and invalidate, and only Flash falls back to InactiveFlashColor.
Option Strict On
Option Explicit On
Option Infer On

Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.Control
Imports System.Collections.ObjectModel

''' <summary>
''' Defines the graphic object for a HMI status HSL control
''' </summary>
Public Class HMIGraphicHSL

    Inherits HMIGraphicBase
    Implements IHMIControlFlash

#Region " Private Members "

    ''' <summary>
    ''' The current color of the control.
    ''' </summary>
    Private mcolCurrentColor As Color

    ''' <summary>
    ''' Shared fill for both bars, recoloured in place by the read handler and Flash and released in
    ''' Dispose.
    ''' </summary>
    Private mInteriorBrush As SolidBrush

    ''' <summary>
    ''' The flash state of the control.
    ''' </summary>
    Private mblnFlashOn As Boolean = False

    ''' <summary>
    ''' Nothing until the first ActiveStatesReadComplete; Flash exits while it is Nothing or empty.
    ''' </summary>
    Private mActiveStates As List(Of HMIActiveConditionDefinition)

    ''' <summary>
    ''' The constructor and the ActiveDefinitions property must use this same key to reach the same
    ''' list.
    ''' </summary>
    Private MCONST_ACTIVEKEY As String = "HSLActive"

#End Region

#Region " Delegates "

#End Region

#Region " Constructors "

    Public Sub New()
        MyBase.New()

        ' Empties the base collection so the Add below registers this control's key as its only
        ' entry.
        MyBase.ActiveDefinitions.Clear()

        'make sure paths are set up
        Dim actDef As New List(Of HMIActiveConditionDefinition)
        MyBase.ActiveDefinitions.Add(MCONST_ACTIVEKEY, actDef)

        'get the current color should be set to the base inactive color
        mcolCurrentColor = MyBase.InactiveColor

        ' Starts in the inactive colour, so both bars paint as inactive before any state has been
        ' read.
        mInteriorBrush = New SolidBrush(mcolCurrentColor)

    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            mInteriorBrush.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

#Region " Public Properties "

    ''' <summary>
    ''' The color of the graphic outline.
    ''' </summary>
    <Category("Appearance")> _
    Public Overrides Property OutlineColor() As System.Drawing.Color
        Get
            Return MyBase.OutlineColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            MyBase.OutlineColor = value
            ' OnPaint builds its pen from OutlineColor on every paint, so a redraw applies the
            ' change.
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
            ' OutlineWidth sets the pen and the insets of both bars and of the Region, so all
            ' three change on the next paint.
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Active content is a collection of HMIActiveConditionDefinition objects.
    ''' These contain information about the active condition.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    <Category("HMI - Active Definition Info")> _
    Public ReadOnly Property ActiveDefinitions() As List(Of HMIActiveConditionDefinition)
        Get
            Return MyBase.ActiveDefinitions(MCONST_ACTIVEKEY)
        End Get
    End Property

    <Category("Appearance")> _
    Public Overrides Property InactiveColor() As Drawing.Color
        Get
            Return MyBase.InactiveColor
        End Get
        Set(ByVal value As Drawing.Color)
            ' mcolCurrentColor follows the new inactive colour only if it still equals the
            ' previous one; otherwise it is left unchanged and no redraw is requested.
            Dim prevFill As Color = MyBase.InactiveColor
            MyBase.InactiveColor = value
            If prevFill.Equals(mcolCurrentColor) Then
                mcolCurrentColor = value
                Invalidate()
            End If
        End Set
    End Property

#End Region

#Region " Private and Helper Functions "

    ''' <summary>
    ''' All geometry, including the Region, is computed from Width and Height during painting, so a
    ''' resize needs only a redraw.
    ''' </summary>
    Private Sub HMIGraphicHSL_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)

        ' With OutlineWidth 3, Big is 1 and Small is 2; Big insets the left side and Small the
        ' right side and heights.
        Dim OutlineWidthOffsetBig As Integer = CType(System.Math.Floor(0.5 * OutlineWidth), Integer)
        Dim OutlineWidthOffsetSmall As Integer = CType(System.Math.Ceiling(0.5 * OutlineWidth), Integer)

        'create the paths
        Dim GraphicPath As New GraphicsPath
        Dim RegionPath As New GraphicsPath
        Dim outlineBrush As New System.Drawing.SolidBrush(OutlineColor)
        Dim vPen As New System.Drawing.Pen(outlineBrush, OutlineWidth)

        ' Upper bar. Example 60x120 with OutlineWidth 3: x from 1 to 56, y from 20-2=18 to
        ' 40-4=36. CInt rounds halves to the nearest even number when Height is not divisible by
        ' 6.
        GraphicPath.AddLines(New Point() {New Point(OutlineWidthOffsetBig, CInt((Height / 6)) - (2 * OutlineWidthOffsetBig)), New Point(Width - (2 * OutlineWidthOffsetSmall), CInt((Height / 6)) - (2 * OutlineWidthOffsetBig)), New Point(Width - (2 * OutlineWidthOffsetSmall), CInt((Height / 3) - (2 * OutlineWidthOffsetSmall))), New Point(OutlineWidthOffsetBig, CInt((Height / 3) - (2 * OutlineWidthOffsetSmall))), New Point(OutlineWidthOffsetBig, CInt((Height / 6)) - (2 * OutlineWidthOffsetBig))})

        GraphicPath.CloseFigure()

        ' Lower bar, same example: y from 80-2=78 to 100-4=96, same x range as the upper bar.
        GraphicPath.AddLines(New Point() {New Point(OutlineWidthOffsetBig, CInt((Height * 2 / 3 - OutlineWidthOffsetSmall))), _
                                          New Point(Width - (2 * OutlineWidthOffsetSmall), CInt((Height * 2 / 3 - OutlineWidthOffsetSmall))), _
                                          New Point(Width - (2 * OutlineWidthOffsetSmall), CInt((Height * 5 / 6) - (2 * OutlineWidthOffsetSmall))), _
                                          New Point(OutlineWidthOffsetBig, CInt((Height * 5 / 6) - (2 * OutlineWidthOffsetSmall))), _
                                          New Point(OutlineWidthOffsetBig, CInt((2 * Height / 3) - (OutlineWidthOffsetSmall)))})
        GraphicPath.CloseFigure()


        RegionPath.AddRectangle(New Rectangle(OutlineWidthOffsetBig, OutlineWidthOffsetBig, Me.Width - OutlineWidthOffsetSmall, Me.Height - OutlineWidthOffsetSmall))

        ''''' draw the background
        e.Graphics.FillPath(mInteriorBrush, GraphicPath)

        ''''' draw the outline
        e.Graphics.DrawPath(vPen, GraphicPath)

        'create a region out of paths and set region
        Dim RoundedRegion As Region
        Dim RoundedRectPath As New System.Drawing.Drawing2D.GraphicsPath
        ' The two bands cover each bar with a margin. Same example: the upper band starts at (1,1)
        ' and is 58 wide and 38 high; the lower band starts at (1,78) and is 58 wide and 40 high.
        RoundedRectPath.AddRectangles(New Rectangle() {New Rectangle(OutlineWidthOffsetBig, OutlineWidthOffsetBig, Me.Width - OutlineWidthOffsetSmall, CInt((Height / 3) - OutlineWidthOffsetSmall)), _
                                                       New Rectangle(OutlineWidthOffsetBig, CInt(Height * 2 / 3 - OutlineWidthOffsetSmall), Me.Width - OutlineWidthOffsetSmall, CInt(Height / 3))})
        RoundedRegion = New Region(RoundedRectPath)
        ' Outside the two bands, pixels are neither drawn nor part of the control's window. The
        ' Region object passes to the control and is not disposed here; only the path used to
        ' build it is.
        Me.Region = RoundedRegion


        RoundedRectPath.Dispose()


        vPen.Dispose()
        outlineBrush.Dispose()
        GraphicPath.Dispose()
        RegionPath.Dispose()

    End Sub

    ''' <summary>
    ''' Same colour rule as the read handler in HMIGraphicBox: a flashing first state with flash off
    ''' and no second state gives InactiveColor here, not InactiveFlashColor.
    ''' </summary>
    Private Sub HMIGraphicHSL_ActiveStatesReadComplete(ByVal sender As HMIGraphicBase, ByVal activeList As System.Collections.Generic.List(Of HMIActiveConditionDefinition)) Handles Me.ActiveStatesReadComplete

        ' Kept so Flash can recolour on later ticks without another read.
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
                End If
            End If
        End If

        'update graphic
        If mInteriorBrush.Color.Equals(col) = False Then
            ' Redrawn only when the colour differs, so unchanged reads cause no repaint.
            mInteriorBrush.Color = col
            Invalidate()
        End If

    End Sub

#Region " IHMIControlFlash Implementation "

    ''' <summary>
    ''' Call from owner container class to flash graphic (gauge)
    ''' </summary>
    ''' <param name="flashOn"></param>
    ''' <remarks></remarks>
    Public Sub Flash(ByVal flashOn As Boolean) Implements IHMIControlFlash.Flash

        ' The phase is stored before the early exit so the next read handler uses it.
        mblnFlashOn = flashOn

        'just fill with flash color
        If mActiveStates Is Nothing OrElse mActiveStates.Count = 0 OrElse mActiveStates(0).Flash = False Then
            Exit Sub
        End If

        'get new color
        Dim col As Color = MyBase.InactiveColor

        ' Nothing for a Color is Color.Empty, so InactiveFlashColor replaces InactiveColor only
        ' once it has been set.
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
        If mInteriorBrush.Color <> col Then
            ' Invalidate runs only on a real colour change, so flash ticks that leave the colour
            ' unchanged cause no repaint.
            mInteriorBrush.Color = col
            Invalidate()
        End If


    End Sub

#End Region

#End Region

End Class
