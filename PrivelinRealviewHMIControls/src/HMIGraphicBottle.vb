''' <summary>
''' Draws a bottle-shaped HMI graphic, optionally with a two-triangle valve symbol at one end. The
''' two valve halves are coloured from the base class's active-condition results, and clicking the
''' control writes a configured value to a tag. Geometry is kept in GraphicsPath fields that
''' SetPaths rebuilds from the control size, pen width, orientation and valve setting; OnPaint only
''' fills and strokes those stored paths, so each geometry setter and Resize call SetPaths before
''' Invalidate. Valve colours come from the ActiveStatesReadComplete event, where each reported
''' condition is matched against per-valve definition lists and the first match sets that valve's
''' brush. Tag names are resolved whenever a name or IOS is assigned, so either can be set first.
''' </summary>
Public Class HMIGraphicBottle
    Inherits HMIGraphicBase

    'graphic objects and attributes
    Private mOutlineBrush As SolidBrush
    ''' <summary>
    ''' Strokes every outline. Its width also sets the inset that both path builders use, so
    ''' changing it requires the paths to be rebuilt.
    ''' </summary>
    Private mPen As Pen
    ''' <summary>
    ''' Holds one path, the bottle body. Its bounds also give the text rectangle in PaintPaths.
    ''' </summary>
    Private mPathBottleOutline() As Drawing2D.GraphicsPath
    ''' <summary>
    ''' Entries 0 and 1 are the two valve triangles and entry 2 is the short lead line to the stem.
    ''' All three are stroked with the pen.
    ''' </summary>
    Private mPathValveOutline() As Drawing2D.GraphicsPath
    ''' <summary>
    ''' Filled with the brush of the same index. After SetValveBottlePaths these entries point at
    ''' the same path objects as outline entries 0 and 1.
    ''' </summary>
    Private mPathValveInside() As Drawing2D.GraphicsPath
    ''' <summary>
    ''' Rectangle filled with the outline brush beside or above the valve apex.
    ''' </summary>
    Private mPathValveStem As Drawing2D.GraphicsPath
    ''' <summary>
    ''' One brush per valve, index 0 for Valve1 and 1 for Valve2. The colour is either InactiveColor
    ''' or the colour of the first active condition for that valve.
    ''' </summary>
    Private mValveBrush() As SolidBrush

    ''' <summary>
    ''' Chooses which path builder SetPaths runs and whether PaintPaths draws the valve parts.
    ''' </summary>
    Private mblnShowValves As Boolean

    ''' <summary>
    ''' WithEvents, so each assignment moves the ReadComplete handler to the new tag. Setting it to
    ''' Nothing detaches the handler.
    ''' </summary>
    Private WithEvents mioTagToRead As Privelin.IOS4.ITag = Nothing
    Private mstrTagToRead As String = ""
    ''' <summary>
    ''' Resolved from mstrTagToWrite. Click does nothing while it is Nothing.
    ''' </summary>
    Private WithEvents mioTagToWrite As Privelin.IOS4.ITag = Nothing
    Private mstrTagToWrite As String = ""
    ''' <summary>
    ''' Written as-is on each click. The default is the string "1".
    ''' </summary>
    Private mstrButtonClickWriteValue As String = "1"

    ''' <summary>
    ''' For each valve key, the conditions currently reported active that also belong to that
    ''' valve's definitions. It is rebuilt on every ActiveStatesReadComplete.
    ''' </summary>
    Private mActiveStates As Dictionary(Of String, List(Of HMIActiveConditionDefinition))
    ''' <summary>
    ''' These keys index both mActiveStates and the base ActiveDefinitions dictionary, so both
    ''' dictionaries must hold the same two keys.
    ''' </summary>
    Private MCONST_ACTIVEKEY_VALVE1 As String = "Valve1"
    Private MCONST_ACTIVEKEY_VALVE2 As String = "Valve2"

    Private mHorizontalTextAlignment As StringAlignment = StringAlignment.Center
    Private mVerticalTextAlignment As StringAlignment = StringAlignment.Center
    Private mFormatFlags As StringFormatFlags

    Private mPadTop As Int16
    Private mPadLeft As Int16
    Private mRotate As Int16
    Private mblnShowText As Boolean

    Public Sub New()
        MyBase.New()

        ' The per-valve state lists are created here so that the event handler can clear and
        ' refill them without null checks.
        mActiveStates = New Dictionary(Of String, List(Of HMIActiveConditionDefinition))

        mActiveStates.Add(MCONST_ACTIVEKEY_VALVE1, New List(Of HMIActiveConditionDefinition))
        mActiveStates.Add(MCONST_ACTIVEKEY_VALVE2, New List(Of HMIActiveConditionDefinition))
        ' Clearing the base dictionary first leaves exactly the two valve keys. The Valve1/Valve2
        ' property getters and the event handler index those keys directly, and a missing key
        ' would throw.
        ActiveDefinitions.Clear()
        Dim objActiveList As New List(Of HMIActiveConditionDefinition)
        ActiveDefinitions.Add(MCONST_ACTIVEKEY_VALVE1, objActiveList)
        objActiveList = New List(Of HMIActiveConditionDefinition)
        ActiveDefinitions.Add(MCONST_ACTIVEKEY_VALVE2, objActiveList)


        ' The control paints itself through OnPaint instead of relying on system drawing.
        Me.SetStyle(System.Windows.Forms.ControlStyles.UserPaint, True)

        mblnShowValves = True

        ' Sets the base value directly. This skips the overriding setter, so no paths are built
        ' yet; the first build happens on Resize or on a geometry property change.
        MyBase.Orientation = HMIGraphicOrientation.TopToBottom

        'Back and outline brush
        mOutlineBrush = New SolidBrush(Me.OutlineColor)
        ' Created from the current base colour and width. The OutlineColor and OutlineWidth
        ' setters later update this same pen instead of replacing it.
        mPen = New Pen(Me.OutlineColor, Me.OutlineWidth)

        ' ReDim (0) gives a one-element array, so PaintPaths can always read element 0 for the
        ' text bounds.
        ReDim mPathBottleOutline(0)
        For lngLooper As Int32 = 0 To mPathBottleOutline.Length - 1
            mPathBottleOutline(lngLooper) = New Drawing2D.GraphicsPath
        Next

        ' The outline array gets three entries and the inside array two. The loop below covers
        ' indexes 0 and 1, and outline entry 2 is created separately further down.
        ReDim mPathValveOutline(2)
        ReDim mPathValveInside(1)

        ReDim mValveBrush(1)
        For lngLooper As Int32 = 0 To 1
            mPathValveOutline(lngLooper) = New Drawing2D.GraphicsPath
            mPathValveInside(lngLooper) = New Drawing2D.GraphicsPath
            ' Brushes start at InactiveColor. The InactiveColor setter depends on this when it
            ' recolours brushes that still show the old inactive colour.
            mValveBrush(lngLooper) = New SolidBrush(InactiveColor)
        Next

        mPathValveStem = New Drawing2D.GraphicsPath
        mPathValveOutline(2) = New Drawing2D.GraphicsPath
    End Sub

    ''' <summary>
    ''' GDI+ brushes, pens and paths are released only on an explicit dispose. The base class is
    ''' disposed last, after this class's resources.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            mOutlineBrush.Dispose()
            mPen.Dispose()
            mPathValveStem.Dispose()
            For Each disposable As IDisposable In mValveBrush
                disposable.Dispose()
            Next
            For Each disposable As IDisposable In mPathBottleOutline
                disposable.Dispose()
            Next
            For Each disposable As IDisposable In mPathValveOutline
                disposable.Dispose()
            Next
            For Each disposable As IDisposable In mPathValveInside
                disposable.Dispose()
            Next
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.ComponentModel.Category("Appearance")> _
    <System.ComponentModel.Description("The orientation of the bottle graphic")> _
    Public Overrides Property Orientation() As HMIGraphicOrientation
        Get
            Return MyBase.Orientation
        End Get
        Set(ByVal Value As HMIGraphicOrientation)
            ' The new orientation changes every coordinate, so the paths are rebuilt before
            ' repainting.
            MyBase.Orientation = Value
            SetPaths()
            Me.Invalidate()
        End Set
    End Property


    <System.ComponentModel.Category("Appearance")> _
    <System.ComponentModel.Description("Does the bottle graphic include a valve display")> _
    Public Property ShowValve() As Boolean
        Get
            Return mblnShowValves
        End Get
        Set(ByVal Value As Boolean)
            ' Switching between the full and valve layouts changes the bottle proportions as well
            ' as the valve parts, so all paths are rebuilt.
            mblnShowValves = Value
            SetPaths()
            Me.Invalidate()
        End Set
    End Property

    <System.ComponentModel.Category("Appearance")> _
    <System.ComponentModel.Description("Does the bottle graphic include a text display")> _
    Public Property ShowText() As Boolean
        Get
            Return mblnShowText
        End Get
        Set(ByVal value As Boolean)
            ' Text is drawn inside the existing bottle bounds, so only a repaint is needed.
            mblnShowText = value
            Me.Invalidate()
        End Set
    End Property

    <System.ComponentModel.Category("Appearance")> _
    <System.ComponentModel.Description("Pen color of bottle outline")> _
   Public Overrides Property OutlineColor() As Color
        Get
            Return MyBase.OutlineColor
        End Get
        Set(ByVal Value As Color)
            ' Colour does not affect geometry, so the pen and outline brush are recoloured without
            ' rebuilding the paths.
            MyBase.OutlineColor = Value

            'also reset the pen color and brush color
            mOutlineBrush.Color = Value
            mPen.Color = Value

            Me.Invalidate()
        End Set
    End Property

    <System.ComponentModel.Category("Appearance")> _
    <System.ComponentModel.Description("Pen size of bottle outline")> _
    Public Overrides Property OutlineWidth() As Int32
        Get
            Return MyBase.OutlineWidth
        End Get
        Set(ByVal Value As Int32)
            ' The pen width drives the half-width insets in the path builders, so the geometry is
            ' recomputed.
            MyBase.OutlineWidth = Value
            mPen.Width = Value
            SetPaths()
            Me.Invalidate()
        End Set
    End Property

    <System.ComponentModel.Category("Appearance")> _
    <System.ComponentModel.Description("Brush color when no active conidition is true")> _
    Public Overrides Property InactiveColor() As Color
        Get
            Return MyBase.InactiveColor
        End Get
        Set(ByVal Value As Color)
            ' The old colour is captured before the base overwrites it, so the code can tell which
            ' brushes were still showing it.
            Dim clrOld As Color = MyBase.InactiveColor
            MyBase.InactiveColor = Value

            'also reset the brush color if the brush color matches the inactive color
            For lngLooper As Int32 = 0 To 1
                ' A valve that is currently showing an active colour keeps it. For example, if
                ' valve 1 is red from an active condition and valve 2 shows the old grey inactive
                ' colour, only valve 2 switches to the new colour.
                If clrOld.Equals(mValveBrush(lngLooper).Color) Then mValveBrush(lngLooper).Color = Value
            Next

            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Content serialization makes the designer persist the items of the returned list. The
    ''' property has no setter.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
   System.ComponentModel.Category("HMI - Active Definition Info"), _
     System.ComponentModel.Description("Background brush color definitions for Valve1")> _
    Public ReadOnly Property Valve1ActiveDefinitions() As List(Of HMIActiveConditionDefinition)
        Get
            ' Returns the live list from the base dictionary, so editing it changes the
            ' definitions that the event handler matches against.
            Return ActiveDefinitions(MCONST_ACTIVEKEY_VALVE1)
        End Get
    End Property

    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
  System.ComponentModel.Category("HMI - Active Definition Info"), _
     System.ComponentModel.Description("Background brush color definitions for Valve2")> _
   Public ReadOnly Property Valve2ActiveDefinitions() As List(Of HMIActiveConditionDefinition)
        Get
            Return ActiveDefinitions(MCONST_ACTIVEKEY_VALVE2)
        End Get
    End Property

    ''' <summary>
    ''' Rebuilds all geometry from scratch. Each path is reset first, because the builders only
    ''' append figures and would otherwise stack new shapes on old ones.
    ''' </summary>
    Private Sub SetPaths()

        'outline
        For Each grphPath As Drawing2D.GraphicsPath In mPathBottleOutline
            grphPath.Reset()
        Next

        'Valve
        For Each grphPath As Drawing2D.GraphicsPath In mPathValveOutline
            grphPath.Reset()
        Next

        For Each grphPath As Drawing2D.GraphicsPath In mPathValveInside
            grphPath.Reset()
        Next

        mPathValveStem.Reset()

        ' Only one builder runs per rebuild. In full mode the valve paths stay empty after the
        ' reset.
        If mblnShowValves Then
            SetValveBottlePaths()
        Else
            SetFullBottlePaths()
        End If

    End Sub

    ''' <summary>
    ''' Draws fills before strokes so outlines sit on top. The bottle body itself is only stroked,
    ''' never filled, here.
    ''' </summary>
    Private Sub PaintPaths(ByVal grph As Graphics)
        Dim lngLooper As Int32
        Dim rectfBound As RectangleF = Nothing
        Dim SF As New StringFormat

        If mblnShowValves Then

            ' The stem is filled first, so the valve triangles and the lead line are painted over
            ' it.
            grph.FillPath(mOutlineBrush, mPathValveStem)

            ' Each inside path is paired with the brush of the same index, so valve 1's colour
            ' fills triangle 0 and valve 2's colour fills triangle 1.
            For lngLooper = mPathValveInside.GetLowerBound(0) To mPathValveInside.GetUpperBound(0)
                grph.FillPath(mValveBrush(lngLooper), mPathValveInside(lngLooper))
            Next

            grph.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
            ' Strokes all three outline entries: both triangles plus the lead line that joins the
            ' apex to the stem.
            For lngLooper = mPathValveOutline.GetLowerBound(0) To mPathValveOutline.GetUpperBound(0)
                grph.DrawPath(mPen, mPathValveOutline(lngLooper))
            Next
        End If

        grph.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        For lngLooper = mPathBottleOutline.GetLowerBound(0) To mPathBottleOutline.GetUpperBound(0)
            grph.DrawPath(mPen, mPathBottleOutline(lngLooper))
        Next

        ' Text is centred in the bottle's bounding box and laid out vertically because of
        ' DirectionVertical.
        If Me.mblnShowText Then
            rectfBound = mPathBottleOutline(0).GetBounds
            SF.Alignment = StringAlignment.Center
            SF.LineAlignment = StringAlignment.Center
            SF.FormatFlags = StringFormatFlags.DirectionVertical
            ' Shifts the layout rectangle one pixel up and left before drawing.
            rectfBound.X = rectfBound.X - 1
            rectfBound.Y = rectfBound.Y - 1
            grph.DrawString(Me.Text, Me.Font, mOutlineBrush, rectfBound, SF)
        End If
        SF.Dispose()

    End Sub

    ''' <summary>
    ''' Builds a capsule shape: two straight sides joined by half-ellipse ends. Each end takes a
    ''' quarter of the long dimension, so the sides start and stop at 1/8 and 7/8. Each coordinate
    ''' is inset by half the pen width so the stroke stays inside the client area.
    ''' </summary>
    Private Sub SetFullBottlePaths()

        'Get the pen width
        Dim sngPenWidth As Single = mPen.Width
        Dim intWidth As Int32 = Me.Width
        Dim intHeight As Int32 = Me.Height

        ' A stroke is centred on its path, so insetting by half the pen width on each side keeps
        ' it visible. For pen width 3: floor is 1 and ceiling is 2, and the two together give the
        ' full width.
        Dim intOffsetFloor As Int32 = Math.Floor(sngPenWidth / 2)
        Dim intOffsetCeil As Int32 = Math.Ceiling(sngPenWidth / 2)

        'Full Rect
        Dim rectTopLeft As Rectangle
        Dim rectBottomLeft As Rectangle
        Dim rectTopRight As Rectangle

        ' Both vertical orientations share one shape, and both horizontal ones share another,
        ' because the full bottle is symmetric.
        Select Case Me.Orientation
            Case HMIGraphicOrientation.TopToBottom, HMIGraphicOrientation.BottomToTop
                'Outline

                mPathBottleOutline(0).AddLine(New Point(intOffsetFloor, 7 * intHeight \ 8), New Point(intOffsetFloor, intHeight \ 8))
                ' Arcs are added only when the control has a positive size. Otherwise the figure
                ' consists of the straight sides alone.
                If intWidth > 0 AndAlso intHeight > 0 Then
                    'need radius and centerpoint
                    rectTopLeft = New Rectangle(intOffsetFloor, intOffsetFloor, (intWidth \ 1) - intOffsetFloor - intOffsetCeil, (intHeight \ 4) - intOffsetFloor - intOffsetCeil)
                    ' Starting at 180 degrees and sweeping 180 degrees traces the top half of the
                    ' ellipse from the left side to the right. This carries the figure from the
                    ' left wall to the right wall.
                    mPathBottleOutline(0).AddArc(rectTopLeft, 180, 180)
                End If

                mPathBottleOutline(0).AddLine(New Point(intWidth - intOffsetCeil, intHeight \ 8), New Point(intWidth - intOffsetCeil, 7 * intHeight \ 8))

                If intWidth > 0 AndAlso intHeight > 0 Then
                    ' Same example: y = 150 - 3 = 147 and height = 200 - 150 - 3 = 47. The arc
                    ' spans the bottom quarter, and its middle is near 7h/8 = 175.
                    rectBottomLeft = New Rectangle(intOffsetFloor, (3 * intHeight \ 4) - intOffsetFloor - intOffsetCeil, (intWidth \ 1) - intOffsetFloor - intOffsetCeil, intHeight - (3 * intHeight \ 4) - intOffsetFloor - intOffsetCeil)
                    ' Starting at 0 degrees and sweeping 180 degrees runs from the right side
                    ' through the bottom to the left side. This returns to the first line's start
                    ' point.
                    mPathBottleOutline(0).AddArc(rectBottomLeft, 0, 180)
                End If

                ' Joins the last point back to the first, so the outline is one closed figure.
                mPathBottleOutline(0).CloseFigure()
            Case HMIGraphicOrientation.LeftToRight, HMIGraphicOrientation.RightToLeft
                'Outline
                mPathBottleOutline(0).AddLine(New Point(7 * intWidth \ 8, intOffsetFloor), New Point(intWidth \ 8, intOffsetFloor))
                If intWidth > 0 AndAlso intHeight > 0 Then
                    rectTopLeft = New Rectangle(intOffsetFloor, intOffsetFloor, (intWidth \ 4) - intOffsetFloor - intOffsetCeil, intHeight - intOffsetFloor - intOffsetCeil)
                    ' Starting at the top (-90) and sweeping -180 degrees goes counterclockwise
                    ' through the left end to the bottom. The rect is the leftmost quarter of the
                    ' width.
                    mPathBottleOutline(0).AddArc(rectTopLeft, -90, -180)
                End If

                mPathBottleOutline(0).AddLine(New Point(intWidth \ 8, intHeight - intOffsetCeil), New Point(7 * intWidth \ 8, intHeight - intOffsetCeil))

                If intWidth > 0 AndAlso intHeight > 0 Then
                    ' The rightmost quarter of the width. Starting at the bottom (90) and sweeping
                    ' -180 degrees goes up through the right end to the top.
                    rectTopRight = New Rectangle((3 * intWidth \ 4) - intOffsetFloor - intOffsetCeil, intOffsetFloor, intWidth - (3 * intWidth \ 4) - intOffsetFloor - intOffsetCeil, intHeight - intOffsetFloor - intOffsetCeil)
                    mPathBottleOutline(0).AddArc(rectTopRight, 90, -180)
                End If

                mPathBottleOutline(0).CloseFigure()
        End Select
    End Sub

    ''' <summary>
    ''' Builds a shorter capsule body plus a valve made of two triangles that meet at a shared apex.
    ''' It also builds a lead line from the apex and a filled stem rectangle. The valve sits at the
    ''' top for TopToBottom, the right for LeftToRight, the bottom for BottomToTop and the left for
    ''' RightToLeft. The body occupies the rest of the control, with ends one fifth of the length
    ''' deep.
    ''' </summary>
    Private Sub SetValveBottlePaths()

        'Get the pen width
        Dim sngPenWidth As Single = mPen.Width
        Dim intWidth As Int32 = Me.Width
        Dim intHeight As Int32 = Me.Height

        Dim intOffsetFloor As Int32 = Math.Floor(sngPenWidth / 2)
        Dim intOffsetCeil As Int32 = Math.Ceiling(sngPenWidth / 2)

        Dim rectTopLeft As Rectangle
        Dim rectBottomLeft As Rectangle

        Select Case Me.Orientation
            ' The valve occupies the top fifth of the height. The body's straight sides run from
            ' 3h/10 to 9h/10, and its arcs span h/5 to 2h/5 and 4h/5 to h.
            Case HMIGraphicOrientation.TopToBottom
                'Outline
                mPathBottleOutline(0).AddLine(New Point(intOffsetFloor, 9 * intHeight \ 10), New Point(intOffsetFloor, 3 * intHeight \ 10))
                If intWidth > 0 AndAlso intHeight > 0 Then
                    'need radius and centerpoint
                    rectTopLeft = New Rectangle(intOffsetFloor, (intHeight \ 5) + intOffsetFloor, (intWidth \ 1) - intOffsetFloor - intOffsetCeil, (intHeight \ 5) - intOffsetFloor - intOffsetCeil)
                    mPathBottleOutline(0).AddArc(rectTopLeft, 180, 180)
                End If

                mPathBottleOutline(0).AddLine(New Point(intWidth - intOffsetCeil, 3 * intHeight \ 10), New Point(intWidth - intOffsetCeil, 9 * intHeight \ 10))

                If intWidth > 0 AndAlso intHeight > 0 Then
                    rectBottomLeft = New Rectangle(intOffsetFloor, (4 * intHeight \ 5) - intOffsetFloor - intOffsetCeil, (intWidth \ 1) - intOffsetFloor - intOffsetCeil, intHeight - (4 * intHeight \ 5) - intOffsetFloor - intOffsetCeil)
                    mPathBottleOutline(0).AddArc(rectBottomLeft, 0, 180)
                End If

                mPathBottleOutline(0).CloseFigure()

                'Valve
                mPathValveOutline(0).AddLine(New Point(intWidth \ 4, intOffsetFloor), New Point(3 * intWidth \ 4, intOffsetFloor))
                mPathValveOutline(0).AddLine(New Point(3 * intWidth \ 4, intOffsetFloor), New Point(intWidth \ 2, intHeight \ 10))
                mPathValveOutline(0).AddLine(New Point(intWidth \ 2, intHeight \ 10), New Point(intWidth \ 4, intOffsetFloor))
                mPathValveOutline(0).CloseFigure()
                ' Both arrays now refer to the same path object, so the fill and the stroke always
                ' cover identical geometry.
                mPathValveInside(0) = mPathValveOutline(0)

                ' Triangle 1 has its base at y = h/5 and points up to the same apex. Together with
                ' triangle 0 it forms a bow-tie shape.
                mPathValveOutline(1).AddLine(New Point(intWidth \ 4, intHeight \ 5), New Point(intWidth \ 2, intHeight \ 10))
                mPathValveOutline(1).AddLine(New Point(intWidth \ 2, intHeight \ 10), New Point(3 * intWidth \ 4, intHeight \ 5))
                mPathValveOutline(1).AddLine(New Point(3 * intWidth \ 4, intHeight \ 5), New Point(intWidth \ 4, intHeight \ 5))
                mPathValveOutline(1).CloseFigure()
                mPathValveInside(1) = mPathValveOutline(1)

                ' A horizontal lead line from the apex left to 3w/8, which is the right edge of
                ' the stem rectangle.
                mPathValveOutline(2).AddLine(New Point(intWidth \ 2, intHeight \ 10), New Point(3 * intWidth \ 8, intHeight \ 10))

                ' The stem is centred on the apex row: for 40x200 it is (5, 10, 10, 20). That
                ' spans x 5 to 15 and y 10 to 30, so its right edge meets the lead line at x 15.
                mPathValveStem.AddRectangle(New Rectangle(intWidth \ 8, (intHeight \ 10) - (intHeight \ 20), intWidth \ 4, intHeight \ 10))

            ' The valve occupies the right fifth. The body's straight edges run from w/10 to
            ' 7w/10, with arcs spanning 0 to w/5 and 3w/5 to 4w/5.
            Case HMIGraphicOrientation.LeftToRight
                'Outline
                mPathBottleOutline(0).AddLine(New Point(intWidth \ 10, intOffsetFloor), New Point(7 * intWidth \ 10, intOffsetFloor))
                If intWidth > 0 AndAlso intHeight > 0 Then
                    'need radius and centerpoint
                    rectTopLeft = New Rectangle((3 * intWidth \ 5) + intOffsetFloor, intOffsetFloor, (intWidth \ 5) - intOffsetFloor - intOffsetCeil, intHeight - intOffsetFloor - intOffsetCeil)
                    mPathBottleOutline(0).AddArc(rectTopLeft, -90, 180)
                End If

                mPathBottleOutline(0).AddLine(New Point(7 * intWidth \ 10, intHeight - intOffsetCeil), New Point(intWidth \ 10, intHeight - intOffsetCeil))

                If intWidth > 0 AndAlso intHeight > 0 Then
                    rectBottomLeft = New Rectangle(intOffsetFloor, intOffsetFloor, (intWidth \ 5) - intOffsetFloor - intOffsetCeil, intHeight - intOffsetFloor - intOffsetCeil)
                    mPathBottleOutline(0).AddArc(rectBottomLeft, 90, 180)
                End If

                mPathBottleOutline(0).CloseFigure()

                'Valve
                mPathValveOutline(0).AddLine(New Point(intWidth - intOffsetCeil, intHeight \ 4), New Point(9 * intWidth \ 10, intHeight \ 2))
                mPathValveOutline(0).AddLine(New Point(9 * intWidth \ 10, intHeight \ 2), New Point(intWidth - intOffsetCeil, 3 * intHeight \ 4))
                mPathValveOutline(0).AddLine(New Point(intWidth - intOffsetCeil, 3 * intHeight \ 4), New Point(intWidth - intOffsetCeil, intHeight \ 4))
                mPathValveOutline(0).CloseFigure()
                mPathValveInside(0) = mPathValveOutline(0)

                ' Triangle 1 has its base at x = 4w/5 and points right to the same apex.
                mPathValveOutline(1).AddLine(New Point(4 * intWidth \ 5, intHeight \ 4), New Point(9 * intWidth \ 10, intHeight \ 2))
                mPathValveOutline(1).AddLine(New Point(9 * intWidth \ 10, intHeight \ 2), New Point(4 * intWidth \ 5, 3 * intHeight \ 4))
                mPathValveOutline(1).AddLine(New Point(4 * intWidth \ 5, 3 * intHeight \ 4), New Point(4 * intWidth \ 5, intHeight \ 4))
                mPathValveOutline(1).CloseFigure()
                mPathValveInside(1) = mPathValveOutline(1)

                ' Unlike the vertical cases, the lead line here runs up from the apex to 3h/8,
                ' where the stem's lower edge is.
                mPathValveOutline(2).AddLine(New Point(9 * intWidth \ 10, intHeight \ 2), New Point(9 * intWidth \ 10, 3 * intHeight \ 8))

                ' The stem is centred on the apex column, w/10 wide, spanning y from h/8 to 3h/8.
                mPathValveStem.AddRectangle(New Rectangle(((9 * intWidth \ 10) - (intWidth \ 20)), intHeight \ 8, intWidth \ 10, intHeight \ 4))

            ' The valve occupies the bottom fifth. The body mirrors the TopToBottom layout, with
            ' sides from h/10 to 7h/10.
            Case HMIGraphicOrientation.BottomToTop
                'Outline
                mPathBottleOutline(0).AddLine(New Point(intOffsetFloor, intHeight \ 10), New Point(intOffsetFloor, 7 * intHeight \ 10))
                If intWidth > 0 AndAlso intHeight > 0 Then
                    'need radius and centerpoint
                    rectTopLeft = New Rectangle(intOffsetFloor, (3 * intHeight \ 5) + intOffsetFloor, (intWidth \ 1) - intOffsetFloor - intOffsetCeil, (intHeight \ 5) - intOffsetFloor - intOffsetCeil)
                    ' Starts at the left (180 degrees) and sweeps counterclockwise through the
                    ' bottom of the ellipse to the right side. The rect spans about 3h/5 to 4h/5.
                    mPathBottleOutline(0).AddArc(rectTopLeft, 180, -180)
                End If

                mPathBottleOutline(0).AddLine(New Point(intWidth - intOffsetCeil, 7 * intHeight \ 10), New Point(intWidth - intOffsetCeil, intHeight \ 10))

                If intWidth > 0 AndAlso intHeight > 0 Then
                    ' The height is (4h/5 - 3h/5) minus the insets, which is about one fifth. The
                    ' arc from 0 sweeping -180 degrees passes over the top back to the left wall.
                    rectBottomLeft = New Rectangle(intOffsetFloor, (intOffsetFloor), (intWidth \ 1) - intOffsetFloor - intOffsetCeil, ((4 * intHeight \ 5) - (3 * intHeight \ 5)) - intOffsetFloor - intOffsetCeil)
                    mPathBottleOutline(0).AddArc(rectBottomLeft, 0, -180)
                End If

                mPathBottleOutline(0).CloseFigure()

                'Valve
                mPathValveOutline(0).AddLine(New Point(intWidth \ 4, intHeight - intOffsetCeil), New Point(intWidth \ 2, 9 * intHeight \ 10))
                mPathValveOutline(0).AddLine(New Point(intWidth \ 2, 9 * intHeight \ 10), New Point(3 * intWidth \ 4, intHeight - intOffsetCeil))
                mPathValveOutline(0).AddLine(New Point(3 * intWidth \ 4, intHeight - intOffsetCeil), New Point(intWidth \ 4, intHeight - intOffsetCeil))
                mPathValveOutline(0).CloseFigure()
                mPathValveInside(0) = mPathValveOutline(0)

                mPathValveOutline(1).AddLine(New Point(intWidth \ 4, 4 * intHeight \ 5), New Point(intWidth \ 2, 9 * intHeight \ 10))
                mPathValveOutline(1).AddLine(New Point(intWidth \ 2, 9 * intHeight \ 10), New Point(3 * intWidth \ 4, 4 * intHeight \ 5))
                mPathValveOutline(1).AddLine(New Point(3 * intWidth \ 4, 4 * intHeight \ 5), New Point(intWidth \ 4, 4 * intHeight \ 5))
                mPathValveOutline(1).CloseFigure()
                mPathValveInside(1) = mPathValveOutline(1)

                ' The lead line runs right from the apex to 5w/8, the stem's left edge. The
                ' TopToBottom stem, by contrast, lies to the left.
                mPathValveOutline(2).AddLine(New Point(intWidth \ 2, 9 * intHeight \ 10), New Point(5 * intWidth \ 8, 9 * intHeight \ 10))

                ' The stem spans x from 5w/8 to 7w/8 and is centred vertically on the apex row.
                mPathValveStem.AddRectangle(New Rectangle((5 * intWidth \ 8), ((9 * intHeight \ 10) - (intHeight \ 20)), (intWidth \ 4), (intHeight \ 10)))

            ' The valve occupies the left fifth, mirroring LeftToRight. The body edges run from
            ' 3w/10 to 9w/10.
            Case HMIGraphicOrientation.RightToLeft
                'Outline
                mPathBottleOutline(0).AddLine(New Point(9 * intWidth \ 10, intOffsetFloor), New Point(3 * intWidth \ 10, intOffsetFloor))
                If intWidth > 0 AndAlso intHeight > 0 Then
                    'need radius and centerpoint
                    rectTopLeft = New Rectangle((intWidth \ 5) + intOffsetFloor, intOffsetFloor, (intWidth \ 5) - intOffsetFloor - intOffsetCeil, intHeight - intOffsetFloor - intOffsetCeil)
                    mPathBottleOutline(0).AddArc(rectTopLeft, -90, -180)
                End If

                mPathBottleOutline(0).AddLine(New Point(3 * intWidth \ 10, intHeight - intOffsetCeil), New Point(9 * intWidth \ 10, intHeight - intOffsetCeil))

                If intWidth > 0 AndAlso intHeight > 0 Then
                    ' The rightmost fifth of the width. It sweeps from the bottom back up through
                    ' the right end to close the loop.
                    rectBottomLeft = New Rectangle((4 * intWidth \ 5) - intOffsetFloor - intOffsetCeil, intOffsetFloor, intWidth - (4 * intWidth \ 5) - intOffsetFloor - intOffsetCeil, intHeight - intOffsetFloor - intOffsetCeil)
                    mPathBottleOutline(0).AddArc(rectBottomLeft, 90, -180)
                End If

                mPathBottleOutline(0).CloseFigure()

                'Valve
                mPathValveOutline(0).AddLine(New Point(intOffsetFloor, intHeight \ 4), New Point(intWidth \ 10, intHeight \ 2))
                mPathValveOutline(0).AddLine(New Point(intWidth \ 10, intHeight \ 2), New Point(intOffsetFloor, 3 * intHeight \ 4))
                mPathValveOutline(0).AddLine(New Point(intOffsetFloor, 3 * intHeight \ 4), New Point(intOffsetFloor, intHeight \ 4))
                mPathValveOutline(0).CloseFigure()
                mPathValveInside(0) = mPathValveOutline(0)

                mPathValveOutline(1).AddLine(New Point(intWidth \ 5, intHeight \ 4), New Point(intWidth \ 10, intHeight \ 2))
                mPathValveOutline(1).AddLine(New Point(intWidth \ 10, intHeight \ 2), New Point(intWidth \ 5, 3 * intHeight \ 4))
                mPathValveOutline(1).AddLine(New Point(intWidth \ 5, 3 * intHeight \ 4), New Point(intWidth \ 5, intHeight \ 4))
                mPathValveOutline(1).CloseFigure()
                mPathValveInside(1) = mPathValveOutline(1)

                ' The lead line runs down from the apex to 5h/8, where the stem starts. The stem
                ' spans 5h/8 to 7h/8.
                mPathValveOutline(2).AddLine(New Point(intWidth \ 10, intHeight \ 2), New Point(intWidth \ 10, 5 * intHeight \ 8))

                mPathValveStem.AddRectangle(New Rectangle((intWidth \ 10) - (intWidth \ 20), 5 * intHeight \ 8, intWidth \ 10, intHeight \ 4))

        End Select
    End Sub

    ''' <summary>
    ''' Stores the name, then tries to resolve it against the current IOS. The name is always kept
    ''' even when the lookup fails, so a later IOS assignment can resolve it.
    ''' </summary>
    <System.ComponentModel.Category("HMI - Tag Info"), _
System.ComponentModel.Description("Tag name to read from")> _
    Public Property TagNameToRead() As String
        Get
            Return mstrTagToRead
        End Get
        Set(ByVal value As String)

            mstrTagToRead = value
            ' Clearing first means a failed lookup leaves no stale tag attached. Because the field
            ' is WithEvents, this also detaches ReadComplete from the previous tag.
            mioTagToRead = Nothing
            ' A blank read name skips the lookup and raises no message here.
            If mstrTagToRead <> "" Then
                If Not Me.IOS Is Nothing Then
                    If Me.IOS.Tags.Contains(value) Then
                        'get the tag reference
                        mioTagToRead = Me.IOS.Tags.Item(value)
                    Else
                        ' Messages are raised only for visible controls.
                        If Me.Visible Then
                            If value = "" Then
                                Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.Warning, "HMI-0073", Privelin.Realview.HMIControls.HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                            Else
                                Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.Error, "HMI-0043", Privelin.Realview.HMIControls.HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & value & " in " & Me.Name & ".")
                            End If
                            mioTagToRead = Nothing
                        End If
                    End If
                End If
            End If

        End Set
    End Property

    <System.ComponentModel.Category("HMI - Tag Info"), _
System.ComponentModel.Description("Tag name to write to")> _
    Public Property TagNameToWrite() As String
        Get
            Return mstrTagToWrite
        End Get
        Set(ByVal value As String)

            ' Unlike the read name, a blank write name is still looked up, and when not found on a
            ' visible control it raises the blank-tag warning.
            mstrTagToWrite = value
            mioTagToWrite = Nothing
            If Not Me.IOS Is Nothing Then

                If Me.IOS.Tags.Contains(value) Then
                    'get the tag reference
                    mioTagToWrite = Me.IOS.Tags.Item(value)
                Else
                    If Me.Visible Then
                        If value = "" Then
                            Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.Warning, "HMI-0074", Privelin.Realview.HMIControls.HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                        Else
                            Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.Error, "HMI-0044", Privelin.Realview.HMIControls.HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & value & " in " & Me.Name & ".")
                        End If
                        mioTagToWrite = Nothing
                    End If
                End If
            End If
        End Set
    End Property

    <System.ComponentModel.Category("HMI - Tag Info"), _
System.ComponentModel.Description("Value to write")> _
Public Property ValueToWrite() As String
        Get
            Return mstrButtonClickWriteValue
        End Get
        Set(ByVal value As String)
            ' No validation is done here; the string is passed to the tag's Write on each click.
            mstrButtonClickWriteValue = value
        End Set
    End Property


    ''' <summary>
    ''' The geometry is proportional to the client size, so every resize rebuilds all paths.
    ''' </summary>
    Private Sub HMIGraphicBottle_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        SetPaths()
        Me.Invalidate()
    End Sub


    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' The base paints first, and the bottle paths are then drawn over whatever it produced.
        MyBase.OnPaint(e)
        PaintPaths(e.Graphics)

    End Sub

    ''' <summary>
    ''' Recomputes both valve colours from the list of currently true conditions. The list is
    ''' presumably supplied by the base class after it reads tag values.
    ''' </summary>
    Private Sub HMIGraphicBottle_ActiveStatesReadComplete(ByVal sender As HMIGraphicBase, ByVal activeList As List(Of HMIActiveConditionDefinition)) Handles Me.ActiveStatesReadComplete
        Dim blnChanged As Boolean = False

        ' Guards against the event arriving before the constructor has created the dictionary.
        If mActiveStates Is Nothing Then Exit Sub

        ' Both state lists are cleared every time, so a condition absent from this report no
        ' longer colours its valve.
        mActiveStates(MCONST_ACTIVEKEY_VALVE1).Clear()
        mActiveStates(MCONST_ACTIVEKEY_VALVE2).Clear()

        If Not activeList Is Nothing Then
            If activeList.Count > 0 Then
                For Each activeItem As HMIActiveConditionDefinition In activeList
                    ' The two checks are independent, so a condition defined for both valves can
                    ' colour both.
                    If ActiveDefinitions(MCONST_ACTIVEKEY_VALVE1).Contains(activeItem) Then
                        mActiveStates(MCONST_ACTIVEKEY_VALVE1).Add(activeItem)
                    End If
                    If ActiveDefinitions(MCONST_ACTIVEKEY_VALVE2).Contains(activeItem) Then
                        mActiveStates(MCONST_ACTIVEKEY_VALVE2).Add(activeItem)
                    End If
                Next activeItem
            End If

        End If

        Dim clr As Color = InactiveColor
        ' The first active condition in report order wins. For example, if valve 1's definitions A
        ' (red) and B (green) are reported as B then A, valve 1 turns green.
        If mActiveStates(MCONST_ACTIVEKEY_VALVE1).Count > 0 Then clr = mActiveStates(MCONST_ACTIVEKEY_VALVE1).Item(0).Color
        ' The colour is only changed, and a repaint requested, when it differs from the brush's
        ' current colour.
        If Not mValveBrush(0).Color.Equals(clr) Then
            blnChanged = True
            mValveBrush(0).Color = clr
        End If

        clr = InactiveColor
        If mActiveStates(MCONST_ACTIVEKEY_VALVE2).Count > 0 Then clr = mActiveStates(MCONST_ACTIVEKEY_VALVE2).Item(0).Color

        If Not mValveBrush(1).Color.Equals(clr) Then
            blnChanged = True
            mValveBrush(1).Color = clr
        End If

        ' Skipping Invalidate when nothing changed avoids a repaint on every read cycle.
        If blnChanged Then
            'Only invalidate if something has changed
            Me.Invalidate()
        End If
    End Sub


    ''' <summary>
    ''' Hidden from the property grid.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Overrides Property IOS() As Privelin.IOS4.Main
        Get
            Return MyBase.IOS
        End Get
        Set(ByVal value As Privelin.IOS4.Main)
            ' Both tag references are dropped before the switch so no tag from the previous IOS
            ' stays attached. WithEvents also detaches their handlers.
            mioTagToWrite = Nothing
            mioTagToRead = Nothing

            MyBase.IOS = value

            If Not MyBase.IOS Is Nothing Then
                ' Both stored names are looked up again in the new IOS, so tag names set before
                ' IOS take effect here.
                If MyBase.IOS.Tags.Contains(mstrTagToRead) Then
                    'get the tag reference
                    mioTagToRead = MyBase.IOS.Tags.Item(mstrTagToRead)
                Else
                    If Me.Visible Then
                        ' A name that is not found produces a warning when it is blank and an
                        ' error otherwise, and only while the control is visible.
                        If mstrTagToRead = "" Then
                            Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.Warning, "HMI-0075", Privelin.Realview.HMIControls.HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                        Else
                            Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.Error, "HMI-0040", Privelin.Realview.HMIControls.HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & mstrTagToRead & " in " & Me.Name & ".")
                        End If
                    End If
                End If
                If MyBase.IOS.Tags.Contains(mstrTagToWrite) Then
                    'get the tag reference
                    mioTagToWrite = MyBase.IOS.Tags.Item(mstrTagToWrite)
                Else
                    If Me.Visible Then
                        If mstrTagToWrite = "" Then
                            Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.Warning, "HMI-0076", Privelin.Realview.HMIControls.HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                        Else
                            Breeze.General.MessageRaising.RaiseMessage(Breeze.General.MessageCategoryEnum.Error, "HMI-0041", Privelin.Realview.HMIControls.HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & mstrTagToWrite & " in " & Me.Name & ".")
                        End If
                    End If
                End If

            End If
        End Set
    End Property

    Public Overrides Sub ChangeTagnamePrefixes(ByVal sourcePrefix As String, ByVal targetPrefix As String)
        MyBase.ChangeTagnamePrefixes(sourcePrefix, targetPrefix)
        ' Assigning through the properties, not the fields, makes the renamed tags get resolved
        ' and reported immediately.
        TagNameToRead = HMIControlUtilities.SwapTagPrefix(sourcePrefix, targetPrefix, TagNameToRead)
        TagNameToWrite = HMIControlUtilities.SwapTagPrefix(sourcePrefix, targetPrefix, TagNameToWrite)
    End Sub

    Private Sub HMIGraphicBottle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        ' The write happens only if the write tag was resolved; otherwise the click is silently
        ' ignored.
        If Not mioTagToWrite Is Nothing Then mioTagToWrite.Write(mstrButtonClickWriteValue, Privelin.IOS4.RWRequest.RWRequestPriorityEnum.Normal)
    End Sub

    Private Sub mioTagToRead_ReadComplete(ByVal sender As Object, ByVal e As System.EventArgs) Handles mioTagToRead.ReadComplete
        Dim strValue As String
        Dim blnValue As Boolean

        If Not mioTagToRead Is Nothing Then
            ' The tag value is read as a string and interpreted as a boolean below.
            strValue = mioTagToRead.Value
            ' CBool on a numeric string treats any nonzero number as True, so "2" gives True and
            ' "0" gives False.
            If IsNumeric(strValue) Then
                blnValue = CBool(strValue)
            ElseIf strValue.ToUpper = "ON" OrElse strValue.ToUpper = "YES" OrElse strValue.ToUpper = "TRUE" Then
                blnValue = True
            ElseIf strValue.ToUpper = "OFF" OrElse strValue.ToUpper = "NO" OrElse strValue.ToUpper = "FALSE" Then
                blnValue = False
            End If
        End If

    End Sub
End Class
