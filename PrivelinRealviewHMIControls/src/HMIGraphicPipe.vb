Imports System.Drawing.Drawing2D

''' <summary>
''' Draws a pipe section that fills the whole control: Straight, Elbow, T or FourWay, placed by
''' Orientation. The geometry is rebuilt into GraphicsPath objects whenever the size, type,
''' orientation, outline width or flow-arrow setting changes, and painting only replays those
''' paths.
''' </summary>
Public Class HMIGraphicPipe
    Inherits HMIGraphicBase
    Implements IHMIControlFlash

#Region "Member Fields"

    Private mintGraphicType As HMIPipeGraphicType
    Private mOutlineBrush As SolidBrush
    Private mInteriorBrush As SolidBrush
    Private mPen As Pen
    ''' <summary>
    ''' Outline paths are stroked with mPen and interior paths are filled with mInteriorBrush.
    ''' Their lengths depend on the pipe type (Straight and Elbow 2/1, T 3/2, FourWay 4/3).
    ''' Every element must hold a GraphicsPath, because SetPaths and PaintPaths iterate every
    ''' slot.
    ''' </summary>
    Private mPathOutline() As GraphicsPath
    Private mPathInterior() As GraphicsPath
    ''' <summary>
    ''' The current flash phase is kept between reads, so ActiveStatesReadComplete shows the
    ''' same phase as the last Flash call.
    ''' </summary>
    Private mblnFlashOn As Boolean = False
    ''' <summary>
    ''' Holds the last list received from ActiveStatesReadComplete. Element 0 supplies the
    ''' colour shown, and element 1 the colour for the off phase of a flash. It stays Nothing
    ''' until the first read completes, so Flash does nothing before then.
    ''' </summary>
    Private mActiveStates As List(Of HMIActiveConditionDefinition)
    ''' <summary>
    ''' This control's list is registered in the base ActiveDefinitions under this key. The
    ''' constructor and the ActiveDefinitions property must use the same key.
    ''' </summary>
    Private MCONST_ACTIVEKEY As String = "PipeActive"
    Private mblnShowFlowDirection As Boolean
    ''' <summary>
    ''' Three corners of the flow arrow: the tip, then the two base corners.
    ''' </summary>
    Private mPointsFlow() As Point
    Private mFlowX(2) As Single
    Private mFlowY(2) As Single

#End Region

#Region "Constructor"

    Public Sub New()
        MyBase.New()

        'Used so active definitions object can be used directly inside of this control's designer window
        Me.mActiveStates = Nothing

        'Set default flash color to transparent.
        Me.InactiveFlashColor = Nothing

        'Add the active state key identifier.
        MyBase.ActiveDefinitions.Clear()
        ' Clearing first leaves this key as the only entry. The empty list registered here is
        ' the one the designer and ActiveDefinitions fill later.
        Dim lstActives As New List(Of HMIActiveConditionDefinition)
        MyBase.ActiveDefinitions.Add(Me.MCONST_ACTIVEKEY, lstActives)

        'Tell .NET we will be handling painting ourselves.
        Me.SetStyle(System.Windows.Forms.ControlStyles.UserPaint, True)

        'Create the drawing objects to draw with
        mOutlineBrush = New SolidBrush(Me.OutlineColor)
        ' The pen must exist before SetPaths, since every path builder reads mPen.Width for
        ' its offsets.
        mPen = New Pen(Me.OutlineColor, Me.OutlineWidth)

        'Set default interior brush color.
        mInteriorBrush = New SolidBrush(Me.InactiveColor)

        ' The initial arrays match the Straight layout of two outline paths and one interior
        ' path; the PipeGraphic setter resizes them when the type changes.
        mintGraphicType = HMIPipeGraphicType.Straight
        ReDim mPathOutline(1)
        For ind As Integer = 0 To 1
            mPathOutline(ind) = New GraphicsPath
        Next
        ReDim mPathInterior(0)
        mPathInterior(0) = New GraphicsPath
        ' Point is a structure, so Nothing leaves each corner at (0, 0) until SetFlowPoints
        ' runs with a positive size.
        ReDim mPointsFlow(2)
        For ind As Integer = 0 To 2
            mPointsFlow(ind) = Nothing
        Next

        'Paint
        Me.SetPaths()
        ' The Graphics from CreateGraphics belongs to this code and is disposed right after
        ' use, unlike the one handed to OnPaint.
        Dim grph = Me.CreateGraphics

        Me.PaintPaths(grph)
        grph.Dispose()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            mOutlineBrush.Dispose()
            mInteriorBrush.Dispose()
            mPen.Dispose()
            For Each disposable As IDisposable In mPathOutline
                disposable.Dispose()
            Next
            For Each disposable As IDisposable In mPathInterior
                disposable.Dispose()
            Next
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

#Region "Properties"

#Region "Appearance"

    <System.ComponentModel.Description("The orientation of the pipe graphic")> _
    <System.ComponentModel.Category("Appearance")> _
    Public Overrides Property Orientation() As Privelin.Realview.HMIControls.HMIGraphicOrientation
        Get
            Return MyBase.Orientation
        End Get
        Set(ByVal value As Privelin.Realview.HMIControls.HMIGraphicOrientation)
            ' The paths are rebuilt before invalidating, since the repaint only replays the
            ' stored paths.
            MyBase.Orientation = value
            Me.SetPaths()
            Me.Invalidate()
        End Set
    End Property

    <System.ComponentModel.Description("The type of pipe to draw")> _
    <System.ComponentModel.Category("Appearance")> _
    Public Property PipeGraphic() As HMIPipeGraphicType
        Get
            Return Me.mintGraphicType
        End Get
        Set(ByVal Value As HMIPipeGraphicType)
            'Value will be different
            'Clean out the old paths in case we had more than we will need on this type.
            For Each oldPath As GraphicsPath In mPathOutline
                If oldPath IsNot Nothing Then oldPath.Dispose()
            Next
            For Each oldPath As GraphicsPath In mPathInterior
                If oldPath IsNot Nothing Then oldPath.Dispose()
            Next
            Select Case Me.mintGraphicType
                ' The old type still decides which slots to release, so this runs before
                ' mintGraphicType changes.
                Case HMIPipeGraphicType.Straight
                    mPathOutline(0) = Nothing
                    mPathOutline(1) = Nothing
                    mPathInterior(0) = Nothing
                Case HMIPipeGraphicType.Elbow
                    mPathOutline(0) = Nothing
                    mPathOutline(1) = Nothing
                    mPathInterior(0) = Nothing
                Case HMIPipeGraphicType.T
                    mPathOutline(0) = Nothing
                    mPathOutline(1) = Nothing
                    mPathOutline(2) = Nothing
                    mPathInterior(0) = Nothing
                    mPathInterior(1) = Nothing
                Case HMIPipeGraphicType.FourWay
                    mPathOutline(0) = Nothing
                    mPathOutline(1) = Nothing
                    mPathOutline(2) = Nothing
                    mPathOutline(3) = Nothing
                    mPathInterior(0) = Nothing
                    mPathInterior(1) = Nothing
                    mPathInterior(2) = Nothing
            End Select
            'Set the new value
            Me.mintGraphicType = Value
            'Make room for the new paths
            Select Case Me.mintGraphicType
                ' ReDim without Preserve gives fresh arrays of Nothing, so every slot of the
                ' new size must get a path before SetPaths iterates them.
                Case HMIPipeGraphicType.Straight
                    ReDim mPathOutline(1)
                    ReDim mPathInterior(0)
                    mPathOutline(0) = New GraphicsPath 'Top or left path to outline
                    mPathOutline(1) = New GraphicsPath 'Bottom or right path to outline
                    mPathInterior(0) = New GraphicsPath 'Path to interior of pipe
                Case HMIPipeGraphicType.Elbow
                    ReDim mPathOutline(1)
                    ReDim mPathInterior(0)
                    mPathOutline(0) = New GraphicsPath 'Left/top path of outline of elbow
                    mPathOutline(1) = New GraphicsPath 'Bottom/right path of outline of elbow
                    mPathInterior(0) = New GraphicsPath 'Path to interior of elbow
                Case HMIPipeGraphicType.T
                    ReDim mPathOutline(2)
                    ReDim mPathInterior(1)
                    mPathOutline(0) = New GraphicsPath 'Center/skinny pipe of tee
                    mPathOutline(1) = New GraphicsPath 'Left/bottom branch of tee
                    mPathOutline(2) = New GraphicsPath 'Right/top branch of tee
                    mPathInterior(0) = New GraphicsPath 'Path to interior of center/skinny pipe
                    mPathInterior(1) = New GraphicsPath 'Path to interior of branches
                Case HMIPipeGraphicType.FourWay
                    ReDim mPathOutline(3)
                    ReDim mPathInterior(2)
                    mPathOutline(0) = New GraphicsPath 'Upper left branch path of tee
                    mPathOutline(1) = New GraphicsPath 'Upper right branch of tee
                    mPathOutline(2) = New GraphicsPath 'Lower right branch of tee
                    mPathOutline(3) = New GraphicsPath 'Lower left branch of tee
                    mPathInterior(0) = New GraphicsPath 'Path to interior of left branches
                    mPathInterior(1) = New GraphicsPath 'Path to center branch
                    mPathInterior(2) = New GraphicsPath 'Path to interior of right branches
            End Select
            'Set new paths
            Me.SetPaths()
            Me.Invalidate()
        End Set
    End Property

    <System.ComponentModel.Description("Pen color of pipe outline")> _
    <System.ComponentModel.Category("Appearance")> _
    Public Overrides Property OutlineColor() As System.Drawing.Color
        Get
            'Retrieves the color property from the base HMIControl object.
            Return MyBase.OutlineColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            'Sets the color property from the base HMIControl object.
            MyBase.OutlineColor = Value

            'Changes the Pen object to the same color as specified in the designer and causes the control to repaint with the new pen color.
            mOutlineBrush.Color = Value
            ' Colour does not affect the geometry, so no SetPaths is needed here, unlike in
            ' OutlineWidth.
            mPen.Color = Value
            Me.Invalidate()
        End Set
    End Property

    <System.ComponentModel.Description("Pen size of pipe outline")> _
    <System.ComponentModel.Category("Appearance")> _
    Public Overrides Property OutlineWidth() As Integer
        Get
            'Retrieves the width property from the base HMIControl object.
            Return MyBase.OutlineWidth
        End Get
        Set(ByVal Value As Integer)
            'Sets the width property from the base HMIControl object.
            MyBase.OutlineWidth = Value

            'Changes the Pen object to the same width as specified in the designer and causes the control to repaint with the new pen width.
            mPen.Width = Value
            ' Every wall offset is derived from the pen width, so the paths must be rebuilt
            ' when it changes.
            Me.SetPaths()
            Me.Invalidate()
        End Set
    End Property

    <System.ComponentModel.Description("Should this pipe show the direction of the flow? Only used if the pipe is a straight pipe.")> _
    <System.ComponentModel.Category("Appearance")> _
    Public Property ShowFlowDirection() As Boolean
        Get
            Return mblnShowFlowDirection
        End Get
        Set(ByVal Value As Boolean)
            ' SetPaths recomputes the arrow corners for every pipe type, but PaintPaths draws
            ' them only for a straight pipe.
            mblnShowFlowDirection = Value
            Me.SetPaths()
            Me.Invalidate()
        End Set
    End Property

#End Region

#Region "HMI"

    <System.ComponentModel.Description("Brush color when no active condition is true")> _
    <System.ComponentModel.Category("Appearance")> _
    Public Overrides Property InactiveColor() As System.Drawing.Color
        Get
            Return MyBase.InactiveColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            ' Keeping the old value lets the setter tell whether the brush is currently
            ' showing the inactive colour.
            Dim clrOld As Color = MyBase.InactiveColor
            MyBase.InactiveColor = Value

            'If we changed what is currently being shown then Change the brush and repaint.
            If clrOld.Equals(mInteriorBrush.Color) Then
                ' The brush changes only while it shows the old inactive colour, so a colour
                ' from an active condition is left in place. An active colour that happens to
                ' equal the old inactive colour is replaced as well.
                mInteriorBrush.Color = Value
                Me.Invalidate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Content serialization makes the designer write the items into this existing list, which
    ''' suits a read-only property.
    ''' </summary>
    <System.ComponentModel.Description("Background brush color definitions")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("HMI - Active Definition Info")> _
    Public ReadOnly Property ActiveDefinitions() As List(Of HMIActiveConditionDefinition)
        Get
            ' Returns the list registered in the constructor under MCONST_ACTIVEKEY.
            Return MyBase.ActiveDefinitions(Me.MCONST_ACTIVEKEY)
        End Get
    End Property

    ''' <summary>
    ''' Picks the interior colour from the newly read active conditions. Element 0 wins unless
    ''' it flashes; then the phase stored by the last Flash call chooses between element 0 and
    ''' element 1. An empty or missing list shows InactiveColor.
    ''' </summary>
    Private Sub HMIGraphicPipe_ActiveStatesReadComplete(ByVal sender As Privelin.Realview.HMIControls.HMIGraphicBase, ByVal activeList As System.Collections.Generic.List(Of Privelin.Realview.HMIControls.HMIActiveConditionDefinition)) Handles Me.ActiveStatesReadComplete
        Me.mActiveStates = activeList
        Dim clrTemp As Color = Me.InactiveColor

        If Not (Me.mActiveStates Is Nothing) AndAlso (Me.mActiveStates.Count > 0) Then

            If Not Me.mActiveStates(0).Flash Then
                clrTemp = Me.mActiveStates(0).Color
            Else
                'Flash is enabled - show active color if flash is in on part of cycle
                If mblnFlashOn Then
                    clrTemp = Me.mActiveStates(0).Color
                Else
                    'Show first inactive color or leave at default
                    If Me.mActiveStates.Count > 1 Then
                        clrTemp = Me.mActiveStates(1).Color
                    ElseIf Not (Me.InactiveFlashColor = Nothing) Then
                        ' In the off phase with only one active condition, InactiveFlashColor is
                        ' used when set, as in Flash; otherwise the colour stays at InactiveColor.
                        clrTemp = Me.InactiveFlashColor
                    End If
                End If
            End If
        End If

        'If we changed what is currently being shown then change the brush and repaint.
        If Not mInteriorBrush.Color.Equals(clrTemp) Then
            ' Comparing first avoids an invalidate on every read when nothing changed.
            ' Color.Equals also compares the known-colour name, so the same ARGB value coming
            ' from a named colour and from FromArgb counts as a change.
            mInteriorBrush.Color = clrTemp
            Me.Invalidate()
        End If
    End Sub

    ''' <summary>
    ''' Receives the flash phase. The phase is stored even when nothing is active, so the next
    ''' ActiveStatesReadComplete uses it. The brush changes only when element 0 flashes.
    ''' </summary>
    Public Sub Flash(ByVal flashOn As Boolean) Implements IHMIControlFlash.Flash
        mblnFlashOn = flashOn

        If Not (Me.mActiveStates Is Nothing) AndAlso (Me.mActiveStates.Count <> 0) Then
            'Only worry about flashing if flash is enabled at least on the top active item
            If Me.mActiveStates(0).Flash Then
                Dim clrTemp As Color = Me.InactiveColor 'Use default if nothing is currently active

                ' Nothing is the unset value the constructor assigns; while it is unset, the
                ' off phase falls back to InactiveColor.
                If Not (Me.InactiveFlashColor = Nothing) Then
                    clrTemp = Me.InactiveFlashColor
                End If

                ' In the off phase, element 1 takes precedence over both fallback colours.
                If mblnFlashOn Then
                    'We are "on"
                    clrTemp = Me.mActiveStates(0).Color
                Else
                    'We are "off"
                    'Use next active color if it exists
                    If Me.mActiveStates.Count > 1 Then clrTemp = Me.mActiveStates(1).Color
                End If

                'If we changed what is currently being shown then change the brush and repaint.
                If Not mInteriorBrush.Color.Equals(clrTemp) Then
                    mInteriorBrush.Color = clrTemp
                    Me.Invalidate()
                End If
            End If
        End If
    End Sub

#End Region

#End Region

#Region "Member Procedures"

    ''' <summary>
    ''' Rebuilds all stored geometry from the current type, orientation, size and pen width. The
    ''' type-specific builders only append to their paths.
    ''' </summary>
    Private Sub SetPaths()
        'Fills the path information with the coordinates to get the required pipe shape.

        'Clear current contents
        Dim path As GraphicsPath
        ' Without Reset, each rebuild would add new figures on top of the old ones. This loop
        ' also requires every slot to hold a path.
        For Each path In Me.mPathOutline
            path.Reset()
        Next
        For Each path In Me.mPathInterior
            path.Reset()
        Next

        'Reset the paths to draw the selected pipe type
        Select Case mintGraphicType
            Case HMIPipeGraphicType.Straight
                SetStraightPaths()
            Case HMIPipeGraphicType.Elbow
                SetElbowPaths()
            Case HMIPipeGraphicType.T
                SetTPaths()
            Case HMIPipeGraphicType.FourWay
                SetFourWayPaths()
        End Select

        ' Flow points are computed for every type; PaintPaths decides whether to draw them.
        SetFlowPoints()
    End Sub

    ''' <summary>
    ''' Fills before stroking so the outline lands on top of the interior.
    ''' </summary>
    Private Sub PaintPaths(ByVal grph As Graphics)
        'Paint interior
        Dim path As GraphicsPath
        ' Antialiasing is switched on only after the fills, so on a fresh Graphics the
        ' interior edges are not smoothed while the outlines are. The mode stays set on the
        ' Graphics passed in.
        For Each path In mPathInterior
            grph.FillPath(mInteriorBrush, path)
        Next

        'Draw Outline
        grph.SmoothingMode = SmoothingMode.AntiAlias
        For Each path In mPathOutline
            grph.DrawPath(mPen, path)
        Next

        If Me.ShowFlowDirection And (Me.mintGraphicType = HMIPipeGraphicType.Straight) Then
            ' The arrow is stroked with the outline pen and then filled black, a colour no
            ' property controls.
            grph.DrawPolygon(mPen, mPointsFlow)
            grph.FillPolygon(Brushes.Black, mPointsFlow)
        End If
    End Sub

    ''' <summary>
    ''' Two parallel walls run along the long axis, and the whole control is filled as the
    ''' interior; both ends stay open. LeftToRight and RightToLeft give the same horizontal
    ''' geometry, as do the two vertical orientations; direction only matters to the flow arrow.
    ''' </summary>
    Private Sub SetStraightPaths()
        'Setup pipe for simple end-to-end line
        Dim lngOffset As Single = mPen.Width 'Dimension of Pen
        Dim lngWidth As Integer = Me.Width
        Dim lngHeight As Integer = Me.Height
        ' A pen stroke is centred on its line, so each wall is inset by half the pen width to
        ' keep the stroke inside the control. Odd widths round down at the top or left and up
        ' at the bottom or right: pen width 3 on a height of 20 puts the walls at y = 1 and y
        ' = 18.
        Dim lngOffset1, lngOffset2 As Integer

        'To get aligment on bottom or right, reverse the shifted dimentions of closed end and open end.
        lngOffset1 = CInt(Math.Floor(lngOffset / 2))
        lngOffset2 = CInt(Math.Ceiling(lngOffset / 2))

        Select Case Me.Orientation
            Case HMIGraphicOrientation.RightToLeft, HMIGraphicOrientation.LeftToRight
                'Horizontal orientation
                'Closed End
                mPathOutline(0).AddLine(New Point(0, lngOffset1), New Point(lngWidth, lngOffset1))
                'Open End
                mPathOutline(1).AddLine(New Point(0, lngHeight - lngOffset2), New Point(lngWidth, lngHeight - lngOffset2))
            Case HMIGraphicOrientation.BottomToTop, HMIGraphicOrientation.TopToBottom
                'Vertical orientation
                'Closed End
                mPathOutline(0).AddLine(New Point(lngOffset1, 0), New Point(lngOffset1, lngHeight))
                'Open End
                mPathOutline(1).AddLine(New Point(lngWidth - lngOffset2, 0), New Point(lngWidth - lngOffset2, lngHeight))
        End Select
        'Interior of straight pipe
        mPathInterior(0).AddRectangle(New Rectangle(0, 0, lngWidth, lngHeight))
    End Sub

    ''' <summary>
    ''' A quarter-turn elbow one third of the control wide, hugging two adjacent edges.
    ''' LeftToRight hugs top and right and opens on the left and bottom edges. TopToBottom hugs
    ''' right and bottom and opens on the top and left. RightToLeft hugs left and bottom and
    ''' opens on the top and right. BottomToTop hugs left and top and opens on the bottom and
    ''' right. Each case builds the outer wall, then the inner wall, then one closed interior
    ''' figure. Arcs are added only when both control dimensions are positive.
    ''' </summary>
    Private Sub SetElbowPaths()
        Dim lngOffset As Single = mPen.Width 'Dimension of Pen
        Dim lngWidth As Integer = Me.Width
        Dim lngHeight As Integer = Me.Height
        Dim lngOffset1, lngOffset2 As Integer

        'To get aligment on bottom or right, reverse the shifted dimentions of closed end and open end.
        lngOffset1 = CInt(Math.Floor(lngOffset / 2))
        lngOffset2 = CInt(Math.Ceiling(lngOffset / 2))

        ' ptOneThird and ptTwoThirds mark the one-third and two-thirds lines, rounded outward: a 31 by 31
        ' control gives ptOneThird (10, 10) and ptTwoThirds (21, 21).
        Dim ptOneThird As Point = New Point(CInt(Math.Floor(lngWidth / 3)), CInt(Math.Floor(lngHeight / 3)))
        Dim ptTwoThirds As Point = New Point(CInt(Math.Ceiling(2 * lngWidth / 3)), CInt(Math.Ceiling(2 * lngHeight / 3)))


        Dim pt1, pt2 As Point
        Select Case Me.Orientation
            Case HMIGraphicOrientation.LeftToRight
                'Left/Bottom approach in/out
                pt1 = New Point(0, lngOffset1)
                pt2 = New Point(ptOneThird.X, lngOffset1)
                mPathOutline(0).AddLine(pt1, pt2)
                'Curve
                pt1 = pt2
                ' GDI+ measures arc angles clockwise from the positive x axis because y grows
                ' downwards. So 270 is the top of the ellipse, and a sweep of 90 ends at its
                ' right side.
                pt2 = New Point(lngWidth - lngOffset2, ptTwoThirds.Y)
                'NOTE:
                'Radius is confusing when drawing a quarter circle.
                'To keep things easy, we pretend we are drawing a whole circle,
                'but our "rectangle" which represents our arc only has to be 
                'double the dimensions from our starting to ending points.
                'This gives the same radius as a quarter circle since the other
                'square sides do not overlap our current angle calcuations. Make sense?
                'Example:
                'If we want a circle to start at Top(270) and goto the Right side(360)
                'We just recalculate a simular upper right circle and start its rectangle
                'off the left side of the control just enough to get the same curve.
                '
                If Not lngWidth <= 0 AndAlso Not lngHeight <= 0 Then mPathOutline(0).AddArc(New Rectangle(-ptOneThird.X, lngOffset1, pt2.X + ptOneThird.X, 2 * ptTwoThirds.Y), 270, 90)
                'Top/Right approach in/out
                pt1 = pt2
                pt2 = New Point(pt2.X, lngHeight)
                mPathOutline(0).AddLine(pt1, pt2)


                ' The inner wall is inset by half the pen width, so its stroke ends at the
                ' one-third line bounding the pipe band.
                pt1 = New Point(0, ptOneThird.Y - lngOffset2)
                pt2 = New Point(ptOneThird.X, pt1.Y)
                mPathOutline(1).AddLine(pt1, pt2)
                'Curve
                pt1 = pt2
                pt2 = New Point(ptTwoThirds.X + lngOffset1, ptTwoThirds.Y)
                If Not lngWidth <= 0 AndAlso Not lngHeight <= 0 Then mPathOutline(1).AddArc(New Rectangle(-CInt(lngOffset), pt1.Y, pt2.X + CInt(lngOffset), lngHeight - pt1.Y + 2 * CInt(lngOffset)), 270, 90)
                'Top/Right approach in/out
                pt1 = pt2
                pt2 = New Point(pt2.X, lngHeight)
                mPathOutline(1).AddLine(pt1, pt2)

                'Closed End of pipe open sides
                'Close left side of pipe
                pt1 = New Point(0, lngOffset1)
                ' The interior figure retraces the outer wall, crosses the open bottom end,
                ' returns along the inner wall and closes across the open left end. It must
                ' stay one continuous loop to fill correctly.
                pt2 = New Point(ptOneThird.X, lngOffset1)
                mPathInterior(0).AddLine(pt1, pt2)
                'Curve
                pt1 = pt2
                pt2 = New Point(lngWidth - lngOffset2, ptTwoThirds.Y)
                If Not lngWidth <= 0 AndAlso Not lngHeight <= 0 Then mPathInterior(0).AddArc(New Rectangle(-ptOneThird.X, lngOffset1, pt2.X + ptOneThird.X, 2 * ptTwoThirds.Y), 270, 90)
                'Close up Sides
                pt1 = pt2
                pt2 = New Point(pt2.X, lngHeight)
                mPathInterior(0).AddLine(pt1, pt2)

                'Open end of outside edges
                'Right top fitting
                pt1 = pt2
                pt2 = New Point(ptTwoThirds.X + lngOffset1, lngHeight)
                mPathInterior(0).AddLine(pt1, pt2)
                'Up right side
                pt1 = pt2
                pt2 = New Point(pt1.X, ptTwoThirds.Y)
                mPathInterior(0).AddLine(pt1, pt2)
                'Open end inside curve
                pt1 = pt2
                pt2 = New Point(ptOneThird.X, ptOneThird.Y - lngOffset2)
                ' The negative sweep runs from the right of the ellipse back up to its top,
                ' the direction the figure is travelling. GraphicsPath joins consecutive
                ' segments of a figure with straight lines, so a forward sweep would make the
                ' fill cross itself.
                If Not lngWidth <= 0 AndAlso Not lngHeight <= 0 Then mPathInterior(0).AddArc(New Rectangle(0, pt2.Y, pt1.X, lngHeight - pt2.Y), 0, -90)

                'Left side of inside curve back to start
                pt1 = pt2
                pt2 = New Point(0, pt1.Y)
                mPathInterior(0).AddLine(pt1, pt2)
                pt1 = pt2
                pt2 = New Point(0, 0)
                mPathInterior(0).AddLine(pt1, pt2)
                ' CloseFigure joins (0, 0) back to the starting point, so the fill is a closed
                ' area.
                mPathInterior(0).CloseFigure()

            Case HMIGraphicOrientation.TopToBottom
                'Right/Top approach in/out
                pt1 = New Point(lngWidth - lngOffset2, 0)
                pt2 = New Point(pt1.X, ptOneThird.Y)
                mPathOutline(0).AddLine(pt1, New Point(pt2.X, pt2.Y + CInt(lngOffset)))
                'Curve
                pt1 = pt2
                pt2 = New Point(ptOneThird.X, lngHeight - lngOffset2)
                If Not lngWidth <= 0 AndAlso Not lngHeight <= 0 Then mPathOutline(0).AddArc(New Rectangle(-ptOneThird.X, -ptOneThird.Y, pt1.X + ptOneThird.X, pt2.Y + ptOneThird.Y), 0, 90)
                'Left/Botom approach in/out
                pt1 = pt2
                pt2 = New Point(0, pt1.Y)
                mPathOutline(0).AddLine(New Point(pt1.X + CInt(lngOffset), pt1.Y), pt2)


                'Left/Bottom approach in/out
                pt1 = New Point(ptTwoThirds.X + lngOffset1, 0)
                pt2 = New Point(pt1.X, ptOneThird.Y + CInt(lngOffset))
                mPathOutline(1).AddLine(pt1, New Point(pt2.X, pt2.Y + CInt(lngOffset)))
                'Curve
                pt1 = pt2
                pt2 = New Point(ptOneThird.X, ptTwoThirds.Y + lngOffset1)
                If Not lngWidth <= 0 AndAlso Not lngHeight <= 0 Then mPathOutline(1).AddArc(New Rectangle(-CInt(lngOffset), 0, pt1.X + CInt(lngOffset), pt2.Y), 0, 90)
                'Top/Right approach in/out
                pt1 = pt2
                pt2 = New Point(0, pt1.Y)
                mPathOutline(1).AddLine(New Point(pt1.X + CInt(lngOffset), pt1.Y), pt2)

                'Closed End of pipe open sides
                'Close left side of pipe
                pt1 = New Point(lngWidth - lngOffset2, 0)
                pt2 = New Point(pt1.X, ptOneThird.Y)
                mPathInterior(0).AddLine(pt1, pt2)

                'Curve
                pt1 = pt2
                pt2 = New Point(ptTwoThirds.X, lngHeight - lngOffset2)
                If Not lngWidth <= 0 AndAlso Not lngHeight <= 0 Then mPathInterior(0).AddArc(New Rectangle(-ptOneThird.X, -ptOneThird.Y, pt1.X + ptOneThird.X, pt2.Y + ptOneThird.Y), 0, 90)
                'Left/Botom approach in/out
                pt1 = pt2
                pt2 = New Point(0, pt1.Y)
                mPathInterior(0).AddLine(pt1, pt2)
                'Close Bottom Half
                pt1 = pt2
                pt2 = New Point(pt1.X, ptTwoThirds.Y + lngOffset1)
                mPathInterior(0).AddLine(pt1, pt2)

                'Open end of outside edges
                'Left Top fitting
                pt1 = pt2
                pt2 = New Point(ptOneThird.X, pt1.Y)
                mPathInterior(0).AddLine(pt1, pt2)
                'Up left side
                pt1 = pt2
                pt2 = New Point(ptTwoThirds.X + lngOffset1, ptOneThird.Y)
                If Not lngWidth <= 0 AndAlso Not lngHeight <= 0 Then mPathInterior(0).AddArc(New Rectangle(0, 0, pt2.X, pt1.Y), 90, -90)
                'Lower Right
                pt1 = pt2
                pt2 = New Point(pt1.X, 0)
                mPathInterior(0).AddLine(pt1, pt2)
                'Open end inside curve
                pt1 = pt2
                pt2 = New Point(lngWidth - lngOffset2, 0)
                mPathInterior(0).AddLine(pt1, pt2)
                mPathInterior(0).CloseFigure()

            Case HMIGraphicOrientation.RightToLeft
                'Left/Botom approach in/out
                pt1 = New Point(lngOffset1, 0)
                pt2 = New Point(pt1.X, ptOneThird.Y)
                mPathOutline(0).AddLine(pt1, pt2)
                'Curve
                pt1 = pt2
                pt2 = New Point(ptTwoThirds.X, lngHeight - lngOffset2)
                If Not lngWidth <= 0 AndAlso Not lngHeight <= 0 Then mPathOutline(0).AddArc(New Rectangle(lngOffset1, -ptOneThird.Y, 2 * ptTwoThirds.X + lngOffset1, pt2.Y + ptOneThird.Y), 180, -90)
                'Right/Top approach in/out
                pt1 = pt2
                pt2 = New Point(lngWidth, pt1.Y)
                mPathOutline(0).AddLine(pt1, pt2)


                'Right/Top approach in/out
                pt1 = New Point(ptOneThird.X - lngOffset2, 0)
                pt2 = New Point(pt1.X, ptOneThird.Y)
                mPathOutline(1).AddLine(pt1, pt2)
                'Curve
                pt1 = pt2
                pt2 = New Point(ptTwoThirds.X, ptTwoThirds.Y + lngOffset1)
                If Not lngWidth <= 0 AndAlso Not lngHeight <= 0 Then mPathOutline(1).AddArc(New Rectangle(pt1.X, 0, lngWidth - pt1.X, pt2.Y), 180, -90)
                'Left/Botom approach in/out
                pt1 = New Point(pt2.X - CInt(lngOffset), pt2.Y)
                pt2 = New Point(lngWidth, pt1.Y)
                mPathOutline(1).AddLine(pt1, pt2)

                'Closed End of pipe open sides
                'Close left side of pipe
                pt1 = New Point(lngOffset1, 0)
                pt2 = New Point(pt1.X, ptOneThird.Y)
                mPathInterior(0).AddLine(pt1, pt2)

                'Curve
                pt1 = pt2
                pt2 = New Point(ptTwoThirds.X, lngHeight - lngOffset2)
                If Not lngWidth <= 0 AndAlso Not lngHeight <= 0 Then mPathInterior(0).AddArc(New Rectangle(lngOffset1, -ptOneThird.Y, 2 * ptTwoThirds.X + lngOffset1, pt2.Y + ptOneThird.Y), 180, -90)
                'Left/Botom approach in/out
                pt1 = pt2
                pt2 = New Point(lngWidth, pt1.Y)
                mPathInterior(0).AddLine(pt1, pt2)
                'Close Bottom Half
                pt1 = pt2
                pt2 = New Point(pt1.X, ptTwoThirds.Y + lngOffset1)
                mPathInterior(0).AddLine(pt1, pt2)

                'Open end of outside edges
                'Right Top fitting
                pt1 = pt2
                pt2 = New Point(ptTwoThirds.X, pt1.Y)
                mPathInterior(0).AddLine(pt1, pt2)
                'Up left side
                pt1 = pt2
                pt2 = New Point(ptOneThird.X - lngOffset2, ptOneThird.Y)
                If Not lngWidth <= 0 AndAlso Not lngHeight <= 0 Then mPathInterior(0).AddArc(New Rectangle(pt2.X, 0, lngWidth - pt2.X, pt1.Y), 90, 90)
                'Lower Right
                pt1 = pt2
                pt2 = New Point(pt1.X, 0)
                mPathInterior(0).AddLine(pt1, pt2)
                'Open end inside curve
                pt1 = pt2
                pt2 = New Point(lngOffset1, 0)
                mPathInterior(0).AddLine(pt1, pt2)
                mPathInterior(0).CloseFigure()

            Case HMIGraphicOrientation.BottomToTop
                'Left/Bottom approach in/out
                pt1 = New Point(lngOffset1, lngHeight)
                pt2 = New Point(pt1.X, ptTwoThirds.Y)
                mPathOutline(0).AddLine(pt1, pt2)
                'Curve
                pt1 = pt2
                pt2 = New Point(ptTwoThirds.X, lngOffset1)
                If Not lngWidth <= 0 AndAlso Not lngHeight <= 0 Then mPathOutline(0).AddArc(New Rectangle(0, pt2.Y, 2 * ptTwoThirds.X, 2 * ptTwoThirds.Y), 180, 90)
                'Right/Top approach in/out
                pt1 = pt2
                pt2 = New Point(lngWidth, lngOffset1)
                mPathOutline(0).AddLine(pt1, pt2)

                'Right/Top approach in/out
                pt1 = New Point(ptOneThird.X - lngOffset2, lngHeight)
                pt2 = New Point(pt1.X, ptTwoThirds.Y)
                mPathOutline(1).AddLine(pt1, pt2)
                'Curve
                pt1 = pt2
                pt2 = New Point(ptTwoThirds.X, ptOneThird.Y - lngOffset2)
                If Not lngWidth <= 0 AndAlso Not lngHeight <= 0 Then mPathOutline(1).AddArc(New Rectangle(pt1.X, pt2.Y, lngWidth - pt1.X, lngHeight - pt2.Y), 180, 90)
                'Left/Botom approach in/out
                pt1 = pt2
                pt2 = New Point(lngWidth, pt1.Y)
                mPathOutline(1).AddLine(pt1, pt2)

                'Closed End of pipe open sides
                'Close left side of pipe
                pt1 = New Point(lngOffset1, lngHeight)
                pt2 = New Point(pt1.X, ptTwoThirds.Y)
                mPathInterior(0).AddLine(pt1, pt2)

                'Curve
                pt1 = pt2
                pt2 = New Point(ptTwoThirds.X, lngOffset1)
                If Not lngWidth <= 0 AndAlso Not lngHeight <= 0 Then mPathInterior(0).AddArc(New Rectangle(pt1.X, pt2.Y, 2 * ptTwoThirds.X, 2 * ptTwoThirds.Y), 180, 90)
                'Left/Botom approach in/out
                pt1 = pt2
                pt2 = New Point(lngWidth, pt1.Y)
                mPathInterior(0).AddLine(pt1, pt2)
                'Close Bottom Half
                pt1 = pt2
                pt2 = New Point(pt1.X, ptOneThird.Y - lngOffset2)
                mPathInterior(0).AddLine(pt1, pt2)

                'Open end of outside edges
                'Right Bottom fitting
                pt1 = pt2
                pt2 = New Point(ptTwoThirds.X, pt1.Y)
                mPathInterior(0).AddLine(pt1, pt2)
                'Up right side
                pt1 = pt2
                pt2 = New Point(ptOneThird.X - lngOffset2, ptTwoThirds.Y)
                If Not lngWidth <= 0 AndAlso Not lngHeight <= 0 Then mPathInterior(0).AddArc(New Rectangle(pt2.X, pt1.Y, lngWidth - pt2.X, lngHeight - pt1.Y), 270, -90)
                'Lower Right
                pt1 = pt2
                pt2 = New Point(pt1.X, lngHeight)
                mPathInterior(0).AddLine(pt1, pt2)
                'Open end inside curve
                pt1 = pt2
                pt2 = New Point(lngOffset1, pt1.Y)
                mPathInterior(0).AddLine(pt1, pt2)
                mPathInterior(0).CloseFigure()
        End Select
    End Sub

    ''' <summary>
    ''' A T with a straight band through the middle third across the whole control and a branch
    ''' of the same width running to one edge. The branch goes down for LeftToRight, left for
    ''' TopToBottom, up for RightToLeft and right for BottomToTop. Outline path 0 is the
    ''' unbroken wall opposite the branch; paths 1 and 2 are the L-shaped walls on either side
    ''' of it. Interior 0 is the through band and interior 1 the branch.
    ''' </summary>
    Private Sub SetTPaths()
        Dim lngOffset As Single
        lngOffset = mPen.Width 'Dimension of Pen
        Dim lngWidth As Integer = Me.Width
        Dim lngHeight As Integer = Me.Height
        Dim lngOffset1, lngOffset2 As Integer

        'To get aligment on bottom or right, reverse the shifted dimentions of closed end and open end.
        lngOffset1 = CInt(Math.Floor(lngOffset / 2))
        lngOffset2 = CInt(Math.Ceiling(lngOffset / 2))

        'Reset to one third/two thirds of the dimensions
        Dim ptOneThird As Point = New Point(CInt(Math.Floor(lngWidth / 3)), CInt(Math.Floor(lngHeight / 3)))
        Dim ptTwoThirds As Point = New Point(CInt(Math.Ceiling(2 * lngWidth / 3)), CInt(Math.Ceiling(2 * lngHeight / 3)))

        ' Walls on the top or left of a band sit at ptOneThird plus offset1, and walls on the
        ' bottom or right at ptTwoThirds minus offset2, which keeps each stroke inside the filled
        ' band. A height of 30 with pen width 2 puts the through band's walls at y 11 and y
        ' 19.
        Select Case Me.Orientation
            Case HMIGraphicOrientation.LeftToRight
                'Left Side of thick pipe
                mPathOutline(0).AddLine(New Point(0, ptOneThird.Y + lngOffset1), New Point(lngWidth, ptOneThird.Y + lngOffset1))
                'Left side of thin pipe
                mPathOutline(1).AddLine(New Point(0, ptTwoThirds.Y - lngOffset2), New Point(ptOneThird.X + lngOffset1, ptTwoThirds.Y - lngOffset2))
                'Down side of thin pipe
                mPathOutline(1).AddLine(New Point(ptOneThird.X + lngOffset1, ptTwoThirds.Y - lngOffset2), New Point(ptOneThird.X + lngOffset1, lngHeight))
                'Right Top fitting
                mPathOutline(2).AddLine(New Point(ptTwoThirds.X - lngOffset2, lngHeight), New Point(ptTwoThirds.X - lngOffset2, ptTwoThirds.Y - lngOffset2))
                'Right bottom fitting
                mPathOutline(2).AddLine(New Point(ptTwoThirds.X - lngOffset2, ptTwoThirds.Y - lngOffset2), New Point(lngWidth, ptTwoThirds.Y - lngOffset2))

                'Interior of thick pipe
                mPathInterior(0).AddRectangle(New Rectangle(0, ptOneThird.Y, lngWidth, ptTwoThirds.Y - ptOneThird.Y))
                'Interior of thin pipe
                mPathInterior(1).AddRectangle(New Rectangle(ptOneThird.X, ptTwoThirds.Y, ptTwoThirds.X - ptOneThird.X, lngHeight - ptTwoThirds.Y))
            Case HMIGraphicOrientation.TopToBottom
                'Left Side of thick pipe
                mPathOutline(0).AddLine(New Point(ptTwoThirds.X - lngOffset2, 0), New Point(ptTwoThirds.X - lngOffset2, lngHeight))
                'Left side of thin pipe
                mPathOutline(1).AddLine(New Point(ptOneThird.X + lngOffset1, 0), New Point(ptOneThird.X + lngOffset1, ptOneThird.Y + lngOffset1))
                'Down side of thin pipe
                mPathOutline(1).AddLine(New Point(ptOneThird.X + lngOffset1, ptOneThird.Y + lngOffset1), New Point(0, ptOneThird.Y + lngOffset1))
                'Right Top fitting
                mPathOutline(2).AddLine(New Point(0, ptTwoThirds.Y - lngOffset2), New Point(ptOneThird.X + lngOffset1, ptTwoThirds.Y - lngOffset2))
                'Right bottom fitting
                mPathOutline(2).AddLine(New Point(ptOneThird.X + lngOffset1, ptTwoThirds.Y - lngOffset2), New Point(ptOneThird.X + lngOffset1, lngHeight))

                'Interior of thick pipe
                mPathInterior(0).AddRectangle(New Rectangle(ptOneThird.X, 0, ptTwoThirds.X - ptOneThird.X, lngHeight))
                'Interior of thin pipe
                mPathInterior(1).AddRectangle(New Rectangle(0, ptOneThird.Y, ptOneThird.X, ptTwoThirds.Y - ptOneThird.Y))
            Case HMIGraphicOrientation.RightToLeft
                'Left Side of thick pipe
                mPathOutline(0).AddLine(New Point(0, ptTwoThirds.Y - lngOffset2), New Point(lngWidth, ptTwoThirds.Y - lngOffset2))
                'Left side of thin pipe
                mPathOutline(1).AddLine(New Point(0, ptOneThird.Y + lngOffset1), New Point(ptOneThird.X + lngOffset1, ptOneThird.Y + lngOffset1))
                'Down side of thin pipe
                mPathOutline(1).AddLine(New Point(ptOneThird.X + lngOffset1, ptOneThird.Y + lngOffset1), New Point(ptOneThird.X + lngOffset1, 0))
                'Right Top fitting
                mPathOutline(2).AddLine(New Point(ptTwoThirds.X - lngOffset2, 0), New Point(ptTwoThirds.X - lngOffset2, ptOneThird.Y + lngOffset1))
                'Right bottom fitting
                mPathOutline(2).AddLine(New Point(ptTwoThirds.X - lngOffset2, ptOneThird.Y + lngOffset1), New Point(lngWidth, ptOneThird.Y + lngOffset1))

                'Interior of thick pipe
                mPathInterior(0).AddRectangle(New Rectangle(0, ptOneThird.Y, lngWidth, ptTwoThirds.Y - ptOneThird.Y))
                'Interior of thin pipe
                mPathInterior(1).AddRectangle(New Rectangle(ptOneThird.X, 0, ptTwoThirds.X - ptOneThird.X, ptOneThird.Y))
            Case HMIGraphicOrientation.BottomToTop
                'Left Side of thick pipe
                mPathOutline(0).AddLine(New Point(ptOneThird.X + lngOffset1, 0), New Point(ptOneThird.X + lngOffset1, lngHeight))
                'Left side of thin pipe
                mPathOutline(1).AddLine(New Point(ptTwoThirds.X - lngOffset2, 0), New Point(ptTwoThirds.X - lngOffset2, ptOneThird.Y + lngOffset1))
                'Down side of thin pipe
                mPathOutline(1).AddLine(New Point(ptTwoThirds.X - lngOffset2, ptOneThird.Y + lngOffset1), New Point(lngWidth, ptOneThird.Y + lngOffset1))
                'Right Top fitting
                mPathOutline(2).AddLine(New Point(lngWidth, ptTwoThirds.Y - lngOffset2), New Point(ptTwoThirds.X - lngOffset2, ptTwoThirds.Y - lngOffset2))
                'Right bottom fitting
                mPathOutline(2).AddLine(New Point(ptTwoThirds.X - lngOffset2, ptTwoThirds.Y - lngOffset2), New Point(ptTwoThirds.X - lngOffset2, lngHeight))

                'Interior of thick pipe
                mPathInterior(0).AddRectangle(New Rectangle(ptOneThird.X, 0, ptTwoThirds.X - ptOneThird.X, lngHeight))
                'Interior of thin pipe
                mPathInterior(1).AddRectangle(New Rectangle(ptTwoThirds.X, ptOneThird.Y, lngWidth - ptTwoThirds.X, ptTwoThirds.Y - ptOneThird.Y))
        End Select
    End Sub

    ''' <summary>
    ''' A cross made of four L-shaped corner walls, one per quadrant, with open ends on all four
    ''' edges. Interior 0 is the full-height vertical band, and interiors 1 and 2 are the left
    ''' and right arms, so the vertical band covers the centre square.
    ''' </summary>
    Private Sub SetFourWayPaths()
        Dim lngOffset As Single = mPen.Width 'Dimension of Pen
        Dim lngWidth As Integer = Me.Width
        Dim lngHeight As Integer = Me.Height
        Dim lngOffset1 As Integer = CInt(Math.Floor(lngOffset / 2))
        Dim lngOffset2 As Integer = CInt(Math.Ceiling(lngOffset / 2))
        Dim ptOneThird As Point = New Point(CInt(Math.Floor(lngWidth / 3)), CInt(Math.Floor(lngHeight / 3)))
        Dim ptTwoThirds As Point = New Point(CInt(Math.Ceiling(2 * lngWidth / 3)), CInt(Math.Ceiling(2 * lngHeight / 3)))

        'Upper Left
        mPathOutline(0).AddLine(New Point(0, ptOneThird.Y + lngOffset1), New Point(ptOneThird.X + lngOffset1, ptOneThird.Y + lngOffset1))
        mPathOutline(0).AddLine(New Point(ptOneThird.X + lngOffset1, ptOneThird.Y + lngOffset1), New Point(ptOneThird.X + lngOffset1, 0))
        'Upper Right
        mPathOutline(1).AddLine(New Point(ptTwoThirds.X - lngOffset2, 0), New Point(ptTwoThirds.X - lngOffset2, ptOneThird.Y + lngOffset1))
        mPathOutline(1).AddLine(New Point(ptTwoThirds.X - lngOffset2, ptOneThird.Y + lngOffset1), New Point(lngWidth, ptOneThird.Y + lngOffset1))
        'Lower Right
        mPathOutline(2).AddLine(New Point(lngWidth, ptTwoThirds.Y - lngOffset2), New Point(ptTwoThirds.X - lngOffset2, ptTwoThirds.Y - lngOffset2))
        mPathOutline(2).AddLine(New Point(ptTwoThirds.X - lngOffset2, ptTwoThirds.Y - lngOffset2), New Point(ptTwoThirds.X - lngOffset2, lngHeight))
        'Lower Left
        mPathOutline(3).AddLine(New Point(ptOneThird.X + lngOffset1, lngHeight), New Point(ptOneThird.X + lngOffset1, ptTwoThirds.Y - lngOffset2))
        mPathOutline(3).AddLine(New Point(ptOneThird.X + lngOffset1, ptTwoThirds.Y - lngOffset2), New Point(0, ptTwoThirds.Y - lngOffset2))

        mPathInterior(0).AddRectangle(New Rectangle(ptOneThird.X, 0, ptTwoThirds.X - ptOneThird.X, lngHeight))
        mPathInterior(1).AddRectangle(New Rectangle(0, ptOneThird.Y, ptTwoThirds.X - ptOneThird.X, ptTwoThirds.Y - ptOneThird.Y))
        mPathInterior(2).AddRectangle(New Rectangle(ptTwoThirds.X, ptOneThird.Y, lngWidth - ptTwoThirds.X, ptTwoThirds.Y - ptOneThird.Y))
    End Sub

    ''' <summary>
    ''' Computes the flow arrow triangle, with its tip pointing in the Orientation's direction
    ''' and its base corners just inside the walls. The arrow's length is 0.8 of the pipe's
    ''' cross dimension, whatever the pipe's length.
    ''' </summary>
    Private Sub SetFlowPoints()
        Dim lngWidth As Single
        Dim lngHeight As Single
        Dim sngCenterHeight As Single
        Dim sngCenterWidth As Single
        Dim dblPoint1X As Double, dblPoint1Y As Double
        Dim dblPoint2X As Double
        Dim dblPoint2Y As Double
        Dim dblPoint3X As Double, dblPoint3Y As Double
        Dim lngOffset As Single
        Dim lngOffset1, lngOffset2 As Integer

        Dim lngPenWidth As Single = mPen.Width
        lngWidth = Me.Width
        lngHeight = Me.Height

        'To get aligment on bottom or right, reverse the shifted dimentions of closed end and open end.
        lngOffset1 = CInt(Math.Round(Math.Floor(lngPenWidth / 2) + lngPenWidth))
        ' Base corners sit a full pen width further in than the walls: pen width 2 gives
        ' offsets of 3 and 3, and pen width 3 gives 4 and 5.
        lngOffset2 = CInt(Math.Round(Math.Ceiling(lngPenWidth / 2) + lngPenWidth))
        ' With no area the points keep their previous values, or (0, 0), and the guard keeps
        ' the ratios below from dividing by zero.
        If ((lngWidth > 0) And (lngHeight > 0)) Then
            sngCenterHeight = lngHeight / 2
            sngCenterWidth = lngWidth / 2
            Select Case Me.Orientation
                Case HMIGraphicOrientation.LeftToRight
                    ' Height over width times half the width is half the height, so this
                    ' offset is 0.4 of the height. A 100 by 20 pipe with pen width 2 gets its
                    ' tip at (58, 10) and base corners at (42, 3) and (42, 17).
                    lngOffset = (lngHeight / lngWidth) * sngCenterWidth * 0.8
                    dblPoint1X = sngCenterWidth + lngOffset
                    dblPoint1Y = sngCenterHeight
                    dblPoint2X = sngCenterWidth - lngOffset
                    dblPoint2Y = lngOffset1
                    dblPoint3X = sngCenterWidth - lngOffset
                    dblPoint3Y = lngHeight - lngOffset2
                Case HMIGraphicOrientation.RightToLeft
                    lngOffset = (lngHeight / lngWidth) * sngCenterWidth * 0.8
                    dblPoint1X = sngCenterWidth - lngOffset
                    dblPoint1Y = sngCenterHeight
                    dblPoint2X = sngCenterWidth + lngOffset
                    dblPoint2Y = lngOffset1
                    dblPoint3X = sngCenterWidth + lngOffset
                    dblPoint3Y = lngHeight - lngOffset2
                Case HMIGraphicOrientation.TopToBottom
                    lngOffset = (lngWidth / lngHeight) * sngCenterHeight * 0.8
                    dblPoint1X = sngCenterWidth
                    dblPoint1Y = sngCenterHeight + lngOffset
                    dblPoint2X = lngOffset1
                    dblPoint2Y = sngCenterHeight - lngOffset
                    dblPoint3X = lngWidth - lngOffset2
                    dblPoint3Y = sngCenterHeight - lngOffset
                Case HMIGraphicOrientation.BottomToTop
                    lngOffset = (lngWidth / lngHeight) * sngCenterHeight * 0.8
                    dblPoint1X = sngCenterWidth
                    dblPoint1Y = sngCenterHeight - lngOffset
                    dblPoint2X = lngOffset1
                    dblPoint2Y = sngCenterHeight + lngOffset
                    dblPoint3X = lngWidth - lngOffset2
                    dblPoint3Y = sngCenterHeight + lngOffset
            End Select
            ' CInt rounds halves to even, so a coordinate ending in .5 can round either up or
            ' down.
            mPointsFlow(0) = New Point(CInt(dblPoint1X), CInt(dblPoint1Y))
            mPointsFlow(1) = New Point(CInt(dblPoint2X), CInt(dblPoint2Y))
            mPointsFlow(2) = New Point(CInt(dblPoint3X), CInt(dblPoint3Y))
        End If
    End Sub

#End Region

#Region "Event Handlers"

    ''' <summary>
    ''' Every coordinate is derived from Width and Height, so a resize must rebuild the paths
    ''' before the repaint.
    ''' </summary>
    Private Sub HMIGraphicPipe_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        Me.SetPaths()
        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' With UserPaint set in the constructor, the pipe is drawn after the base paint, on top of
    ''' it.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        PaintPaths(e.Graphics)
    End Sub

#End Region

End Class
