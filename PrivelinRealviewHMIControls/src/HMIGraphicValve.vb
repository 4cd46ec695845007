' Draws a valve symbol as a Windows Forms control: two or three triangular ports meeting at the
' centre, a stem, and a filled rectangle on one side. Any change to size, orientation, outline
' width or port count resets and rebuilds the cached GraphicsPath arrays in SetPaths, then
' invalidates; OnPaint only fills and strokes those cached paths. Each port has its own brush,
' recoloured when the base class reports which active-condition definitions currently hold.
' Clicking the control writes ValueToWrite to a tag, looked up by name whenever either the IOS
' instance or the tag name is set.
Option Strict On
Option Explicit On

Imports Privelin.IOS4
Imports System.Drawing.Drawing2D
Imports Breeze.General

''' <summary>
''' Valve graphic whose ports take their colours from per-valve active-condition lists and which
''' writes a fixed value to a tag when clicked.
''' </summary>
Public Class HMIGraphicValve
    Inherits HMIGraphicBase

    ''' <summary>
    ''' Resolved tag object for TagNameToWrite; stays Nothing until an IOS instance holding that
    ''' name is assigned, and while it is Nothing a click writes nothing.
    ''' </summary>
    Private WithEvents mioTagToWrite As ITag
    ''' <summary>
    ''' Tag name as entered in the designer; kept apart from the resolved tag so it can be looked up
    ''' again when IOS is set later.
    ''' </summary>
    Private mstrTagToWrite As String
    ''' <summary>
    ''' Value sent to the tag on each click; set to "1" by the constructor.
    ''' </summary>
    Private mstrButtonClickWriteValue As String

    ''' <summary>
    ''' Chooses between two-way and three-way geometry and decides how large the path arrays must
    ''' be.
    ''' </summary>
    Private mintGraphicType As HMIValveGraphicCountType
    ''' <summary>
    ''' Fills the actuator rectangle in the outline colour, so it reads as part of the outline
    ''' rather than as a port.
    ''' </summary>
    Private mOutlineBrush As SolidBrush
    ''' <summary>
    ''' One fill brush per valve port, always three entries even for a two-way graphic; index k
    ''' colours mPathValve(k).
    ''' </summary>
    Private mValveBrush() As SolidBrush
    ''' <summary>
    ''' Strokes every outline path; its width also sets the half-width insets used when building the
    ''' geometry.
    ''' </summary>
    Private mPen As Pen
    'Valves: 0 = left, 1 = right, 2 = bottom
    'Outline: 0 = left, 1 = right, 2 = bottom, 3 = middle
    Private mPathOutline() As GraphicsPath
    ''' <summary>
    ''' Filled port triangles, two or three entries to match the graphic type; index 0 is valve 1
    ''' wherever the orientation puts it.
    ''' </summary>
    Private mPathValve() As GraphicsPath
    ''' <summary>
    ''' Holds the actuator rectangle; rebuilt in SetPaths along with the other paths.
    ''' </summary>
    Private mPathInterior As GraphicsPath

    ''' <summary>
    ''' Per-valve subset of definitions that are active right now, keyed like ActiveDefinitions and
    ''' refilled on every ActiveStatesReadComplete.
    ''' </summary>
    Private mActiveStates As Dictionary(Of String, List(Of HMIActiveConditionDefinition))
    ''' <summary>
    ''' Dictionary keys shared by mActiveStates and the base ActiveDefinitions dictionary; each
    ''' valve's colour comes from the lists stored under its key.
    ''' </summary>
    Private MCONST_ACTIVEKEY_VALVE1 As String = "Valve1"
    Private MCONST_ACTIVEKEY_VALVE2 As String = "Valve2"
    Private MCONST_ACTIVEKEY_VALVE3 As String = "Valve3"


    ''' <summary>
    ''' Sets up both keyed dictionaries, default brushes, pen and two-way paths, then builds the
    ''' geometry for the current size.
    ''' </summary>
    Public Sub New()
        'add the keys Valve1,Valve2,Valve3 here to avoid exceptions. 
        mstrTagToWrite = ""
        mioTagToWrite = Nothing

        ' All three keys are created up front, so the lookups in the Valve*ActiveDefinitions
        ' properties and the read-complete handler can use Item without checking whether the key
        ' exists.
        mActiveStates = New Dictionary(Of String, List(Of HMIActiveConditionDefinition))
        mActiveStates.Add(MCONST_ACTIVEKEY_VALVE1, New List(Of HMIActiveConditionDefinition))
        mActiveStates.Add(MCONST_ACTIVEKEY_VALVE2, New List(Of HMIActiveConditionDefinition))
        mActiveStates.Add(MCONST_ACTIVEKEY_VALVE3, New List(Of HMIActiveConditionDefinition))
        ' The base dictionary is emptied before the three valve keys are added, so it holds
        ' exactly those keys; Add would throw if a key were already there.
        Me.ActiveDefinitions.Clear()
        Me.ActiveDefinitions.Add(MCONST_ACTIVEKEY_VALVE1, New List(Of HMIActiveConditionDefinition))
        Me.ActiveDefinitions.Add(MCONST_ACTIVEKEY_VALVE2, New List(Of HMIActiveConditionDefinition))
        Me.ActiveDefinitions.Add(MCONST_ACTIVEKEY_VALVE3, New List(Of HMIActiveConditionDefinition))
        ' Default write value; the designer can replace it through ValueToWrite.
        mstrButtonClickWriteValue = "1"

        ' UserPaint lets the control draw itself through OnPaint.
        SetStyle(ControlStyles.UserPaint, True)
        mOutlineBrush = New SolidBrush(Me.OutlineColor)
        mPen = New System.Drawing.Pen(Me.OutlineColor, Me.OutlineWidth)

        ' Three brushes are created whatever the graphic type, so switching to three-way needs no
        ' new brush and the InactiveColor loop over 0 to 2 stays in range.
        ReDim mValveBrush(0 To 2)
        For k As Integer = 0 To 2
            mValveBrush(k) = New SolidBrush(Me.InactiveColor)
        Next

        ' The constructor starts two-way: three outline paths (left, right, stem) and two port
        ' paths, matching what ValveGraphic allocates for TwoWay.
        mintGraphicType = HMIValveGraphicCountType.TwoWay
        ReDim mPathOutline(0 To 2)
        For k As Integer = 0 To 2
            mPathOutline(k) = New GraphicsPath()
        Next

        mPathInterior = New GraphicsPath()
        ReDim mPathValve(0 To 1)
        For k As Integer = 0 To 1
            mPathValve(k) = New GraphicsPath()
        Next

        ' The paths must exist and be sized before SetPaths runs, because it resets each one
        ' before adding figures.
        SetPaths()

        ' Draws the freshly built paths once straight onto a temporary Graphics, which is released
        ' right after.
        Dim grph As Graphics = CreateGraphics()
        PaintPaths(grph)
        grph.Dispose()
    End Sub

    ''' <summary>
    ''' When called with disposing set, releases the brushes, pen and every cached path; the arrays
    ''' are enumerated at their current size, so whichever two-way or three-way set is in place gets
    ''' disposed.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            mOutlineBrush.Dispose()
            mPen.Dispose()
            mPathInterior.Dispose()
            For Each disposable As IDisposable In mValveBrush
                disposable.Dispose()
            Next
            For Each disposable As IDisposable In mPathOutline
                disposable.Dispose()
            Next
            For Each disposable As IDisposable In mPathValve
                disposable.Dispose()
            Next
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Hidden from the property grid. Assigning an IOS instance looks up the write tag again
    ''' against that instance's tag collection.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Overrides Property IOS() As IOS4.Main
        Get
            IOS = MyBase.IOS
        End Get
        Set(ByVal Value As IOS4.Main)
            ' The old tag reference is dropped first, so a tag from a previous IOS instance is
            ' never kept when the name is missing from the new one.
            mioTagToWrite = Nothing
            MyBase.IOS = Value
            If MyBase.IOS IsNot Nothing Then
                ' If the name is found the tag is bound and no message is raised; otherwise the
                ' problem is reported only while the control is visible.
                If MyBase.IOS.Tags.Contains(mstrTagToWrite) Then
                    mioTagToWrite = MyBase.IOS.Tags.Item(mstrTagToWrite)
                Else
                    ' A blank name raises a warning, while a non-blank name that the collection
                    ' lacks raises an error, each using its own message code.
                    If Me.Visible Then
                        If mstrTagToWrite = "" Then
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0077", HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                        Else
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "HMI-0042", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & Me.mstrTagToWrite & " in " & Me.Name & ".")
                        End If
                    End If
                End If

            End If
        End Set
    End Property

    ''' <summary>
    ''' Changing orientation moves every port, the stem and the rectangle, so the paths are rebuilt
    ''' and a repaint is requested.
    ''' </summary>
    <System.ComponentModel.Category("Appearance")> _
    Public Overrides Property Orientation() As HMIGraphicOrientation
        Get
            Return MyBase.Orientation
        End Get
        Set(ByVal Value As HMIGraphicOrientation)
            MyBase.Orientation = Value
            SetPaths()
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Switching between two-way and three-way replaces both path arrays with new ones of the right
    ''' size and rebuilds the geometry; the brush array is not changed.
    ''' </summary>
    <System.ComponentModel.Category("Appearance")> _
    Public Property ValveGraphic() As HMIValveGraphicCountType
        Get
            Return mintGraphicType
        End Get
        Set(ByVal Value As HMIValveGraphicCountType)
            ' Clears the old entries according to the current type, so the indices touched match
            ' the array sizes that type allocated: two-way arrays stop at 2 and 1, three-way at 3
            ' and 2.
            Select Case mintGraphicType
                Case HMIValveGraphicCountType.TwoWay
                    mPathOutline(0) = Nothing
                    mPathOutline(1) = Nothing
                    mPathOutline(2) = Nothing
                    mPathValve(0) = Nothing
                    mPathValve(1) = Nothing
                Case HMIValveGraphicCountType.ThreeWay
                    mPathOutline(0) = Nothing
                    mPathOutline(1) = Nothing
                    mPathOutline(2) = Nothing
                    mPathOutline(3) = Nothing
                    mPathValve(0) = Nothing
                    mPathValve(1) = Nothing
                    mPathValve(2) = Nothing
            End Select

            ' Two-way gets outline slots 0 to 2 (left, right, stem) and port slots 0 to 1;
            ' three-way gets outline 0 to 3 (left, right, bottom, stem) and port 0 to 2.
            mintGraphicType = Value
            Select Case mintGraphicType
                Case HMIValveGraphicCountType.TwoWay
                    ReDim mPathOutline(0 To 2)
                    mPathOutline(0) = New GraphicsPath()
                    mPathOutline(1) = New GraphicsPath()
                    mPathOutline(2) = New GraphicsPath()
                    ReDim mPathValve(0 To 1)
                    mPathValve(0) = New GraphicsPath()
                    mPathValve(1) = New GraphicsPath()
                Case HMIValveGraphicCountType.ThreeWay
                    ReDim mPathOutline(0 To 3)
                    mPathOutline(0) = New GraphicsPath()
                    mPathOutline(1) = New GraphicsPath()
                    mPathOutline(2) = New GraphicsPath()
                    mPathOutline(3) = New GraphicsPath()
                    ReDim mPathValve(0 To 2)
                    mPathValve(0) = New GraphicsPath()
                    mPathValve(1) = New GraphicsPath()
                    mPathValve(2) = New GraphicsPath()
            End Select

            ' The new arrays hold empty paths, so SetPaths must run before the next paint to give
            ' them figures.
            SetPaths()
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' The outline brush and pen are updated in place, so colour-only changes need no rebuild of
    ''' the geometry.
    ''' </summary>
    <System.ComponentModel.Category("Appearance")> _
    Public Overrides Property OutlineColor() As Color
        Get
            Return MyBase.OutlineColor
        End Get
        Set(ByVal Value As Color)
            MyBase.OutlineColor = Value
            mOutlineBrush.Color = Value
            mPen.Color = Value
            Me.Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' Pen width feeds the half-width insets in the path builders, so changing it means rebuilding
    ''' the paths as well as restroking them.
    ''' </summary>
    <System.ComponentModel.Category("Appearance")> _
    Public Overrides Property OutlineWidth() As Integer
        Get
            Return MyBase.OutlineWidth
        End Get
        Set(ByVal Value As Integer)
            MyBase.OutlineWidth = Value
            ' The pen is updated before SetPaths because the builders read mPen.Width, not the
            ' property value.
            mPen.Width = Value
            SetPaths()
            Me.Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' Only port brushes still showing the old inactive colour are switched, so a port currently
    ''' shown in an active colour keeps it until the next read-complete recomputes it.
    ''' </summary>
    <System.ComponentModel.Category("Appearance")> _
    Public Overrides Property InactiveColor() As Color
        Get
            Return MyBase.InactiveColor
        End Get
        Set(ByVal Value As Color)
            Dim clrOld As Color = MyBase.InactiveColor
            MyBase.InactiveColor = Value
            For k As Integer = 0 To 2
                ' Compares against the colour captured before the base property changed; reading
                ' InactiveColor here would already return the new value.
                If clrOld.Equals(mValveBrush(k).Color) Then
                    mValveBrush(k).Color = Value
                End If
            Next
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Exposes the valve 1 definition list stored in the base dictionary; Content serialization has
    ''' the designer save the list's items rather than replace the list object.
    ''' </summary>
    <System.ComponentModel.Category("HMI - Active Definition Info"), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Valve1ActiveDefinitions() As List(Of HMIActiveConditionDefinition)
        Get
            Return ActiveDefinitions.Item(MCONST_ACTIVEKEY_VALVE1)
        End Get
    End Property

    <System.ComponentModel.Category("HMI - Active Definition Info"), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Valve2ActiveDefinitions() As List(Of HMIActiveConditionDefinition)
        Get
            Return ActiveDefinitions.Item(MCONST_ACTIVEKEY_VALVE2)
        End Get
    End Property

    <System.ComponentModel.Category("HMI - Active Definition Info"), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Valve3ActiveDefinitions() As List(Of HMIActiveConditionDefinition)
        Get
            Return ActiveDefinitions.Item(MCONST_ACTIVEKEY_VALVE3)
        End Get
    End Property

    ''' <summary>
    ''' Setting the name tries to bind the tag right away when an IOS instance is present; with no
    ''' instance yet, binding happens later in the IOS setter.
    ''' </summary>
    <System.ComponentModel.Category("HMI - Tag Info")> _
    Public Property TagNameToWrite() As String
        Get
            Return mstrTagToWrite
        End Get
        Set(ByVal Value As String)
            mstrTagToWrite = Value
            ' When IOS is Nothing neither the name lookup nor any message happens here.
            If MyBase.IOS IsNot Nothing Then
                If MyBase.IOS.Tags.Contains(Value) Then
                    mioTagToWrite = MyBase.IOS.Tags.Item(Value)
                Else
                    mioTagToWrite = Nothing
                    If Me.Visible Then
                        If Value = "" Then
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Warning, "HMI-0078", HMIControlUtilities.GetParentTab(Me) & "Tag in " & Me.Name & " is blank.")
                        Else
                            MessageRaising.RaiseMessage(MessageCategoryEnum.Error, "HMI-0045", HMIControlUtilities.GetParentTab(Me) & "Attempting to use the undefined tag " & Value & " in " & Me.Name & ".")
                        End If
                        mioTagToWrite = Nothing
                    End If
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Plain string passed unchanged to the tag's Write call on click; no format check is done
    ''' here.
    ''' </summary>
    <System.ComponentModel.Category("HMI - Tag Info")> _
    Public Property ValueToWrite() As String
        Get
            Return mstrButtonClickWriteValue
        End Get
        Set(ByVal Value As String)
            mstrButtonClickWriteValue = Value
        End Set
    End Property

    ''' <summary>
    ''' GraphicsPath.AddLine and AddRectangle append, so every path is reset first; without this,
    ''' each resize or property change would stack new figures on the old ones.
    ''' </summary>
    Private Sub SetPaths()
        ' Enumerates the arrays at their current size, so it works for both the two-way and the
        ' three-way layout.
        For Each grph As GraphicsPath In mPathOutline
            grph.Reset()
        Next

        mPathInterior.Reset()
        For Each grph As GraphicsPath In mPathValve
            grph.Reset()
        Next

        Select Case mintGraphicType
            Case HMIValveGraphicCountType.TwoWay
                SetTwoWayPaths()
            Case HMIValveGraphicCountType.ThreeWay
                SetThreeWayPaths()
        End Select

    End Sub
    ''' <summary>
    ''' Paints in a fixed order: port fills, then the actuator rectangle, then the outlines stroked
    ''' on top, so the strokes cover the edges of the fills.
    ''' </summary>
    Private Sub PaintPaths(ByVal grph As Graphics)
        For k As Integer = mPathValve.GetLowerBound(0) To mPathValve.GetUpperBound(0)
            grph.FillPath(mValveBrush(k), mPathValve(k))
        Next
        ' The actuator rectangle is filled with the outline brush, so it takes the outline colour
        ' rather than a port colour.
        grph.FillPath(mOutlineBrush, mPathInterior)

        ' Antialiasing is switched on only after the fills, so it applies to the outline strokes
        ' and not to the fills drawn earlier in this call.
        grph.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        For k As Integer = mPathOutline.GetLowerBound(0) To mPathOutline.GetUpperBound(0)
            grph.DrawPath(mPen, mPathOutline(k))
        Next
    End Sub
    ''' <summary>
    ''' Builds geometry for two ports facing each other with a stem from the centre to an actuator
    ''' rectangle; orientation picks the axis and which side holds the rectangle.
    ''' </summary>
    Private Sub SetTwoWayPaths()
        Dim lineWidth As Single = mPen.Width
        Dim lWidth As Integer = Me.Width
        Dim lHeight As Integer = Me.Height

        ' Outline vertices are inset by half the pen width so the stroke stays inside the control.
        ' Example: pen width 3 gives lMidW1 = 1 and lMidW2 = 2, so a left edge sits at x=1 and a
        ' right edge at Width-2.
        Dim lMidW1 As Integer = CType(Math.Floor(lineWidth / 2), Integer)
        Dim lMidW2 As Integer = CType(Math.Ceiling(lineWidth / 2), Integer)
        ' Quarter points are floored and three-quarter points rounded up. Example: Width 100 and
        ' Height 60 give l1Quarter (25,15), lHalf (50,30) and l3Quarter (75,45).
        Dim l1Quarter As Point = New Point(CType(Math.Floor(lWidth / 4), Integer), CType(Math.Floor(lHeight / 4), Integer))
        Dim lHalf As Point = New Point(CType(Math.Floor(lWidth / 2), Integer), CType(Math.Floor(lHeight / 2), Integer))
        Dim l3Quarter As Point = New Point(CType(Math.Ceiling(3 * lWidth / 4), Integer), CType(Math.Ceiling(3 * lHeight / 4), Integer))

        Dim ptStart As Point
        Dim ptEnd As Point
        ' In each case the outline triangles use the inset edges and the filled triangles use the
        ' raw 0 and Width/Height edges, so each fill reaches the control border under its stroke.
        Select Case Me.Orientation

            Case HMIGraphicOrientation.LeftToRight
                'left
                ptStart = New Point(lMidW1, l1Quarter.Y)
                ' Each triangle runs from an edge point to the centre, back to the same edge, then
                ' closes; both ports share the centre point as their apex.
                ptEnd = lHalf
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(lMidW1, l3Quarter.Y)
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(lMidW1, l1Quarter.Y)
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                mPathOutline(0).CloseFigure()

                'right
                ptStart = New Point(lWidth - lMidW2, l1Quarter.Y)
                ptEnd = lHalf
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(lWidth - lMidW2, l3Quarter.Y)
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(ptStart.X, l1Quarter.Y)
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                mPathOutline(1).CloseFigure()

                'middle
                ptStart = lHalf
                ' The stem runs from the centre up to 3/8 of the height less one. With Height 60
                ' it ends at y=21 while the rectangle below spans y 7 to 22, so the stem overlaps
                ' the rectangle by one pixel and no gap shows.
                ptEnd = New Point(ptStart.X, 3 * lHeight \ 8 - 1)
                Me.mPathOutline(2).AddLine(ptStart, ptEnd)
                mPathOutline(2).CloseFigure()

                'left
                ptStart = New Point(0, l1Quarter.Y)
                ' Unlike the outline, the fill starts at x=0, the control edge itself.
                ptEnd = lHalf
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(0, l3Quarter.Y)
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(0, l1Quarter.Y)
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                mPathValve(0).CloseFigure()

                'right
                ptStart = New Point(lWidth, l1Quarter.Y)
                ptEnd = lHalf
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(lWidth, l3Quarter.Y)
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(ptEnd.X, l1Quarter.Y)
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                mPathValve(1).CloseFigure()

                'center
                mPathInterior.AddRectangle(New Rectangle(lWidth \ 2 - lWidth \ 8, lHeight \ 8, lWidth \ 4, lHeight \ 4))
            ' Vertical layout: valve 1 at the top and valve 2 at the bottom, with the stem and
            ' rectangle to the right of centre.
            Case HMIGraphicOrientation.TopToBottom
                'left
                ptStart = New Point(l1Quarter.X, lMidW1)
                ptEnd = lHalf
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l3Quarter.X, lMidW1)
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l1Quarter.X, ptEnd.Y)
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                mPathOutline(0).CloseFigure()

                'right
                ptStart = New Point(l1Quarter.X, lHeight - lMidW2)
                ptEnd = lHalf
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l3Quarter.X, lHeight - lMidW2)
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l1Quarter.X, ptStart.Y)
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                mPathOutline(1).CloseFigure()

                'middle
                ptStart = lHalf
                ' The stem ends one pixel past 5/8 of the width, where the rectangle starts, so
                ' the two overlap slightly.
                ptEnd = New Point(5 * lWidth \ 8 + 1, ptStart.Y)
                Me.mPathOutline(2).AddLine(ptStart, ptEnd)
                mPathOutline(2).CloseFigure()

                'left
                ptStart = New Point(l1Quarter.X, 0)
                ptEnd = lHalf
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l3Quarter.X, 0)
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l1Quarter.X, 0)
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                mPathValve(0).CloseFigure()

                'right
                ptStart = New Point(l1Quarter.X, lHeight)
                ptEnd = lHalf
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l3Quarter.X, lHeight)
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l1Quarter.X, ptStart.Y)

                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                mPathValve(1).CloseFigure()

                'center
                mPathInterior.AddRectangle(New Rectangle(5 * lWidth \ 8, lHeight \ 2 - lHeight \ 8, lWidth \ 4, lHeight \ 4))

            ' Same shapes as LeftToRight, but the left geometry is stored at index 1 and the right
            ' at index 0, so valve 1's brush colours the right-hand port; the stem and rectangle
            ' move below the centre.
            Case HMIGraphicOrientation.RightToLeft
                'left
                ptStart = New Point(lMidW1, l1Quarter.Y)
                ptEnd = lHalf
                ' Index 1 here receives the left-side triangle, the reverse of LeftToRight.
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(lMidW1, l3Quarter.Y)
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(lMidW1, l1Quarter.Y)
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                mPathOutline(1).CloseFigure()

                'right
                ptStart = New Point(lWidth - lMidW2, l1Quarter.Y)
                ptEnd = lHalf
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(lWidth - lMidW2, l3Quarter.Y)
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(ptStart.X, l1Quarter.Y)
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                mPathOutline(0).CloseFigure()

                'middle
                ptStart = lHalf
                ' The stem goes down to 5/8 of the height plus one, overlapping the top of the
                ' rectangle placed at 5/8.
                ptEnd = New Point(ptStart.X, 5 * lHeight \ 8 + 1)
                Me.mPathOutline(2).AddLine(ptStart, ptEnd)
                mPathOutline(2).CloseFigure()

                'left
                ptStart = New Point(0, l1Quarter.Y)
                ptEnd = lHalf
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(0, l3Quarter.Y)
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(0, l1Quarter.Y)
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                mPathValve(1).CloseFigure()

                'right
                ptStart = New Point(lWidth, l1Quarter.Y)
                ptEnd = lHalf
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(lWidth, l3Quarter.Y)
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(ptEnd.X, l1Quarter.Y)
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                mPathValve(0).CloseFigure()

                'center
                mPathInterior.AddRectangle(New Rectangle(lWidth \ 2 - lWidth \ 8, 5 * lHeight \ 8, lWidth \ 4, lHeight \ 4))

            ' Mirror of TopToBottom: valve 1 moves to the bottom edge and the rectangle to the
            ' left of centre.
            Case HMIGraphicOrientation.BottomToTop
                'left
                ptStart = New Point(l1Quarter.X, lMidW1)
                ptEnd = lHalf
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l3Quarter.X, lMidW1)
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l1Quarter.X, ptEnd.Y)
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                mPathOutline(1).CloseFigure()

                'right
                ptStart = New Point(l1Quarter.X, lHeight - lMidW2)
                ptEnd = lHalf
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l3Quarter.X, lHeight - lMidW2)
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l1Quarter.X, ptStart.Y)
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                mPathOutline(0).CloseFigure()

                'middle
                ptStart = lHalf
                ' The stem runs left to 3/8 of the width less one, past the right edge of the
                ' rectangle that spans from Width/8 to 3/8.
                ptEnd = New Point(3 * lWidth \ 8 - 1, ptStart.Y)
                Me.mPathOutline(2).AddLine(ptStart, ptEnd)
                mPathOutline(2).CloseFigure()

                'left
                ptStart = New Point(l1Quarter.X, 0)
                ptEnd = lHalf
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l3Quarter.X, 0)
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l1Quarter.X, 0)
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                mPathValve(1).CloseFigure()

                'right
                ptStart = New Point(l1Quarter.X, lHeight)
                ptEnd = lHalf
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l3Quarter.X, lHeight)
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l1Quarter.X, ptStart.Y)

                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                mPathValve(0).CloseFigure()

                'center
                mPathInterior.AddRectangle(New Rectangle(lWidth \ 8, lHeight \ 2 - lHeight \ 8, lWidth \ 4, lHeight \ 4))

        End Select
    End Sub
    ''' <summary>
    ''' Three-way version of SetTwoWayPaths: the same two opposing ports, plus a third on the side
    ''' facing away from the rectangle, with the stem moved to outline index 3.
    ''' </summary>
    Private Sub SetThreeWayPaths()
        Dim lineWidth As Single = mPen.Width
        Dim lWidth As Integer = Me.Width
        Dim lHeight As Integer = Me.Height

        Dim lMidW1 As Integer = CType(Math.Floor(lineWidth / 2), Integer)
        Dim lMidW2 As Integer = CType(Math.Ceiling(lineWidth / 2), Integer)
        Dim l1Quarter As Point = New Point(CType(Math.Floor(lWidth / 4), Integer), CType(Math.Floor(lHeight / 4), Integer))
        Dim lHalf As Point = New Point(CType(Math.Floor(lWidth / 2), Integer), CType(Math.Floor(lHeight / 2), Integer))
        Dim l3Quarter As Point = New Point(CType(Math.Ceiling(3 * lWidth / 4), Integer), CType(Math.Ceiling(3 * lHeight / 4), Integer))

        Dim ptStart As Point
        Dim ptEnd As Point
        Select Case Me.Orientation
            Case HMIGraphicOrientation.LeftToRight
                'left
                ptStart = New Point(lMidW1, l1Quarter.Y)
                ptEnd = lHalf
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(lMidW1, l3Quarter.Y)
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(lMidW1, l1Quarter.Y)
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                mPathOutline(0).CloseFigure()

                'right
                ptStart = New Point(lWidth - lMidW2, l1Quarter.Y)
                ptEnd = lHalf
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(lWidth - lMidW2, l3Quarter.Y)
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(ptStart.X, l1Quarter.Y)
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                mPathOutline(1).CloseFigure()

                'bottom
                ptStart = New Point(l1Quarter.X, lHeight - lMidW2)
                ' The third port sits on the edge across from the rectangle; here the rectangle is
                ' above the centre, so the port rises from the bottom edge, inset by lMidW2 for
                ' the outline.
                ptEnd = lHalf
                Me.mPathOutline(2).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l3Quarter.X, lHeight - lMidW2)
                Me.mPathOutline(2).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l1Quarter.X, ptStart.Y)
                Me.mPathOutline(2).AddLine(ptStart, ptEnd)
                mPathOutline(2).CloseFigure()

                'middle
                ptStart = lHalf
                ' The stem is at index 3 in three-way mode, since index 2 now holds the third
                ' port's outline.
                ptEnd = New Point(ptStart.X, 3 * lHeight \ 8 - 1)
                Me.mPathOutline(3).AddLine(ptStart, ptEnd)
                mPathOutline(3).CloseFigure()

                'left
                ptStart = New Point(0, l1Quarter.Y)
                ptEnd = lHalf
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(0, l3Quarter.Y)
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(0, l1Quarter.Y)
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                mPathValve(0).CloseFigure()

                'right
                ptStart = New Point(lWidth, l1Quarter.Y)
                ptEnd = lHalf
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(lWidth, l3Quarter.Y)
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(ptEnd.X, l1Quarter.Y)
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                mPathValve(1).CloseFigure()

                'bottom
                ptStart = New Point(l1Quarter.X, lHeight)
                ptEnd = lHalf
                Me.mPathValve(2).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l3Quarter.X, lHeight)
                Me.mPathValve(2).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l1Quarter.X, ptStart.Y)
                Me.mPathValve(2).AddLine(ptStart, ptEnd)
                mPathValve(2).CloseFigure()

                'center
                mPathInterior.AddRectangle(New Rectangle(lWidth \ 2 - lWidth \ 8, lHeight \ 8, lWidth \ 4, lHeight \ 4))
            Case HMIGraphicOrientation.TopToBottom
                'left
                ptStart = New Point(l1Quarter.X, lMidW1)
                ptEnd = lHalf
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l3Quarter.X, lMidW1)
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l1Quarter.X, ptEnd.Y)
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                mPathOutline(0).CloseFigure()

                'right
                ptStart = New Point(l1Quarter.X, lHeight - lMidW2)
                ptEnd = lHalf
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l3Quarter.X, lHeight - lMidW2)
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l1Quarter.X, ptStart.Y)
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                mPathOutline(1).CloseFigure()

                'bottom
                ptStart = New Point(lMidW1, l1Quarter.Y)
                ' With the rectangle to the right, the third port comes in from the left edge,
                ' inset by lMidW1.
                ptEnd = lHalf
                Me.mPathOutline(2).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(lMidW1, l3Quarter.Y)
                Me.mPathOutline(2).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(ptStart.X, l1Quarter.Y)
                Me.mPathOutline(2).AddLine(ptStart, ptEnd)
                mPathOutline(2).CloseFigure()

                'middle
                ptStart = lHalf
                ptEnd = New Point(5 * lWidth \ 8 + 1, ptStart.Y)
                Me.mPathOutline(3).AddLine(ptStart, ptEnd)
                mPathOutline(3).CloseFigure()

                'left
                ptStart = New Point(l1Quarter.X, 0)
                ptEnd = lHalf
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l3Quarter.X, 0)
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l1Quarter.X, 0)
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                mPathValve(0).CloseFigure()

                'right
                ptStart = New Point(l1Quarter.X, lHeight)
                ptEnd = lHalf
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l3Quarter.X, lHeight)
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l1Quarter.X, ptStart.Y)

                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                mPathValve(1).CloseFigure()

                'bottom
                ptStart = New Point(0, l1Quarter.Y)
                ' Third port fill starts at the raw left edge x=0 to match the inset outline
                ' above.
                ptEnd = lHalf
                Me.mPathValve(2).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(0, l3Quarter.Y)
                Me.mPathValve(2).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(0, l1Quarter.Y)
                Me.mPathValve(2).AddLine(ptStart, ptEnd)
                mPathValve(2).CloseFigure()

                'center
                mPathInterior.AddRectangle(New Rectangle(5 * lWidth \ 8, lHeight \ 2 - lHeight \ 8, lWidth \ 4, lHeight \ 4))

            ' Ports 1 and 2 swap sides as in the two-way RightToLeft case; the third port comes
            ' down from the top edge because the rectangle is below the centre.
            Case HMIGraphicOrientation.RightToLeft
                'left
                ptStart = New Point(lMidW1, l1Quarter.Y)
                ptEnd = lHalf
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(lMidW1, l3Quarter.Y)
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(lMidW1, l1Quarter.Y)
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                mPathOutline(1).CloseFigure()

                'right
                ptStart = New Point(lWidth - lMidW2, l1Quarter.Y)
                ptEnd = lHalf
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(lWidth - lMidW2, l3Quarter.Y)
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(ptStart.X, l1Quarter.Y)
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                mPathOutline(0).CloseFigure()

                'bottom
                ptStart = New Point(l1Quarter.X, lMidW1)
                ' Every outline vertex on the top edge uses y=lMidW1, the same inset the other
                ' top-edge triangles use.
                ptEnd = lHalf
                Me.mPathOutline(2).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l3Quarter.X, lMidW1)
                Me.mPathOutline(2).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l1Quarter.X, lMidW1)
                Me.mPathOutline(2).AddLine(ptStart, ptEnd)
                mPathOutline(2).CloseFigure()

                'middle
                ptStart = lHalf
                ptEnd = New Point(ptStart.X, 5 * lHeight \ 8 + 1)
                Me.mPathOutline(3).AddLine(ptStart, ptEnd)
                mPathOutline(3).CloseFigure()

                'left
                ptStart = New Point(0, l1Quarter.Y)
                ptEnd = lHalf
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(0, l3Quarter.Y)
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(0, l1Quarter.Y)
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                mPathValve(1).CloseFigure()

                'right
                ptStart = New Point(lWidth, l1Quarter.Y)
                ptEnd = lHalf
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(lWidth, l3Quarter.Y)
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(ptEnd.X, l1Quarter.Y)
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                mPathValve(0).CloseFigure()

                'bottom
                ptStart = New Point(l1Quarter.X, 0)
                ptEnd = lHalf
                Me.mPathValve(2).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l3Quarter.X, 0)
                Me.mPathValve(2).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l1Quarter.X, 0)
                Me.mPathValve(2).AddLine(ptStart, ptEnd)
                mPathValve(2).CloseFigure()

                'center
                mPathInterior.AddRectangle(New Rectangle(lWidth \ 2 - lWidth \ 8, 5 * lHeight \ 8, lWidth \ 4, lHeight \ 4))

            ' Valve 1 at the bottom, valve 2 at the top, rectangle to the left, so the third port
            ' comes in from the right edge.
            Case HMIGraphicOrientation.BottomToTop
                'left
                ptStart = New Point(l1Quarter.X, lMidW1)
                ptEnd = lHalf
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l3Quarter.X, lMidW1)
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l1Quarter.X, ptEnd.Y)
                Me.mPathOutline(1).AddLine(ptStart, ptEnd)
                mPathOutline(1).CloseFigure()

                'right
                ptStart = New Point(l1Quarter.X, lHeight - lMidW2)
                ptEnd = lHalf
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l3Quarter.X, lHeight - lMidW2)
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l1Quarter.X, ptStart.Y)
                Me.mPathOutline(0).AddLine(ptStart, ptEnd)
                mPathOutline(0).CloseFigure()

                'bottom
                ptStart = New Point(lWidth - lMidW2, l1Quarter.Y)
                ' Right-edge outline points use Width less lMidW2, matching the inset of the other
                ' right-edge outlines.
                ptEnd = lHalf
                Me.mPathOutline(2).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(lWidth - lMidW2, l3Quarter.Y)
                Me.mPathOutline(2).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(ptStart.X, l1Quarter.Y)
                Me.mPathOutline(2).AddLine(ptStart, ptEnd)
                mPathOutline(2).CloseFigure()

                'middle
                ptStart = lHalf
                ptEnd = New Point(3 * lWidth \ 8 - 1, ptStart.Y)
                Me.mPathOutline(3).AddLine(ptStart, ptEnd)
                mPathOutline(3).CloseFigure()

                'left
                ptStart = New Point(l1Quarter.X, 0)
                ptEnd = lHalf
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l3Quarter.X, 0)
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l1Quarter.X, 0)
                Me.mPathValve(1).AddLine(ptStart, ptEnd)
                mPathValve(1).CloseFigure()

                'right
                ptStart = New Point(l1Quarter.X, lHeight)
                ptEnd = lHalf
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l3Quarter.X, lHeight)
                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(l1Quarter.X, ptStart.Y)

                Me.mPathValve(0).AddLine(ptStart, ptEnd)
                mPathValve(0).CloseFigure()

                'bottom
                ptStart = New Point(lWidth, l1Quarter.Y)
                ptEnd = lHalf
                Me.mPathValve(2).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(lWidth, l3Quarter.Y)
                Me.mPathValve(2).AddLine(ptStart, ptEnd)
                ptStart = ptEnd
                ptEnd = New Point(lWidth, l1Quarter.Y)
                Me.mPathValve(2).AddLine(ptStart, ptEnd)
                mPathValve(2).CloseFigure()

                'center
                mPathInterior.AddRectangle(New Rectangle(lWidth \ 8, lHeight \ 2 - lHeight \ 8, lWidth \ 4, lHeight \ 4))

        End Select
    End Sub


    ''' <summary>
    ''' All geometry is derived from Width and Height, so any size change means rebuilding every
    ''' path before the repaint.
    ''' </summary>
    Private Sub HMIGraphicValve_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        SetPaths()
        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' The base paints first and the valve paths are drawn over it.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        PaintPaths(e.Graphics)
    End Sub

    ''' <summary>
    ''' Maps the base class's list of currently active definitions onto the three valves and
    ''' recolours each port brush, repainting only if some colour actually changed.
    ''' </summary>
    Private Sub HMIGraphicValve_ActiveStatesReadComplete(ByVal sender As HMIGraphicBase, ByVal activeList As List(Of HMIActiveConditionDefinition)) Handles Me.ActiveStatesReadComplete
        Dim blnColorChange As Boolean = False
        ' Guards against the event arriving before the constructor has built the per-valve
        ' dictionary.
        If mActiveStates Is Nothing Then Exit Sub

        'Clear the Active lists.
        mActiveStates.Item(MCONST_ACTIVEKEY_VALVE1).Clear()
        ' Each list is emptied first, so a definition that is no longer active does not carry over
        ' from the previous read.
        mActiveStates.Item(MCONST_ACTIVEKEY_VALVE2).Clear()
        mActiveStates.Item(MCONST_ACTIVEKEY_VALVE3).Clear()


        ' A Nothing or empty list leaves all three lists empty, which sends every port back to
        ' InactiveColor.
        If activeList IsNot Nothing AndAlso activeList.Count > 0 Then
            For Each activeDef As HMIActiveConditionDefinition In activeList
                'Find the active definitions for Valve1, Valve2 and Valve3
                If Me.ActiveDefinitions.Item(MCONST_ACTIVEKEY_VALVE1).Contains(activeDef) Then
                    mActiveStates.Item(MCONST_ACTIVEKEY_VALVE1).Add(activeDef)
                End If
                If Me.ActiveDefinitions(MCONST_ACTIVEKEY_VALVE2).Contains(activeDef) Then
                    mActiveStates.Item(MCONST_ACTIVEKEY_VALVE2).Add(activeDef)
                End If
                If Me.ActiveDefinitions(MCONST_ACTIVEKEY_VALVE3).Contains(activeDef) Then
                    mActiveStates.Item(MCONST_ACTIVEKEY_VALVE3).Add(activeDef)
                End If
            Next

        End If

        ' check the active levels in order of priority.
        Dim newColor As Color = Me.InactiveColor
        ' The winner is the first entry in valve 1's list, which follows the order of the incoming
        ' list; later matches are ignored. With no match the port falls back to InactiveColor.
        If mActiveStates.Item(MCONST_ACTIVEKEY_VALVE1).Count > 0 Then
            newColor = mActiveStates.Item(MCONST_ACTIVEKEY_VALVE1)(0).Color
        End If
        'now check the valve brush
        If Me.mValveBrush(0).Color.Equals(newColor) = False Then
            ' The brush is changed in place, so the next paint picks it up without rebuilding any
            ' paths.
            blnColorChange = True
            Me.mValveBrush(0).Color = newColor
        End If


        ' Valve 2 goes through the same steps, reset to InactiveColor before its own list is
        ' checked.
        newColor = Me.InactiveColor
        If mActiveStates.Item(MCONST_ACTIVEKEY_VALVE2).Count > 0 Then
            newColor = mActiveStates.Item(MCONST_ACTIVEKEY_VALVE2)(0).Color
        End If
        If Me.mValveBrush(1).Color.Equals(newColor) = False Then
            blnColorChange = True
            Me.mValveBrush(1).Color = newColor
        End If

        newColor = Me.InactiveColor
        If mActiveStates.Item(MCONST_ACTIVEKEY_VALVE3).Count > 0 Then
            newColor = mActiveStates.Item(MCONST_ACTIVEKEY_VALVE3)(0).Color
        End If
        If Me.mValveBrush(2).Color.Equals(newColor) = False Then
            blnColorChange = True
            Me.mValveBrush(2).Color = newColor
        End If

        ' Invalidate is skipped when no brush changed, so repeated identical reads cause no
        ' repaint.
        If blnColorChange Then Me.Invalidate()
    End Sub

    ''' <summary>
    ''' Lets the base class rewrite its own tag names, then applies the same prefix swap to the
    ''' write tag.
    ''' </summary>
    Public Overrides Sub ChangeTagnamePrefixes(ByVal sourcePrefix As String, ByVal targetPrefix As String)
        MyBase.ChangeTagnamePrefixes(sourcePrefix, targetPrefix)
        ' Assigning through the property rather than the field makes the renamed tag be looked up
        ' again against the current IOS instance.
        TagNameToWrite = HMIControlUtilities.SwapTagPrefix(sourcePrefix, targetPrefix, TagNameToWrite)
    End Sub

    ''' <summary>
    ''' A click sends ValueToWrite to the bound tag at Selected priority and does nothing if no tag
    ''' was bound.
    ''' </summary>
    Private Sub HMIGraphicValve_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        If mioTagToWrite IsNot Nothing Then mioTagToWrite.Write(Me.mstrButtonClickWriteValue, RWRequest.RWRequestPriorityEnum.Selected)
    End Sub
End Class
