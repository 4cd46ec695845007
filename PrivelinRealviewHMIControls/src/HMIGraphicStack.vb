' Draws a chimney stack with two smoke trails above it and animates the smoke by switching between
' curve shapes on Flash. SetSmokePoints computes a fixed grid of 20 candidate points per trail
' from the control size, and SetSmokePaths joins a subset of them, chosen by mIntFlashIncrement,
' into a curve. SetStackPaths builds the rim ellipse and the body outline. SetPaths clears and
' rebuilds all paths, which is why Resize recomputes the smoke points before calling it. The
' ActiveStatesReadComplete handler only stores the list, and Flash advances the animation frame
' each call while that list is non-empty, resetting to frame 0 when it is empty.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D

Imports Privelin.IOS4.Classes

Public Class HMIGraphicStack
    Inherits HMIGraphicBase
    Implements IHMIControlFlash

#Region "Class Level Declarations"

    'Brushes
    Private mOutlineBrush As SolidBrush
    ''' <summary>
    ''' This brush fills only the rim ellipse; the body and smoke paths are stroked without a fill.
    ''' </summary>
    Private mInteriorBrush As SolidBrush
    Private mPen As Pen

    'Control Paths
    Private mPathOutline() As GraphicsPath
    ''' <summary>
    ''' There is one curve per trail: index 0 is the left trail built from mSmokePtsA, and index 1
    ''' is the right trail built from mSmokePtsB.
    ''' </summary>
    Private mPathSmoke() As GraphicsPath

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
            mPen.Width = value
            ' SetPaths needs the new pen width because both the body insets and the smoke
            ' positions start from half the pen.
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
            ' Apply the new inactive colour only if the rim still shows the previous one.
            If prevFill.Equals(mInteriorBrush.Color) Then
                mInteriorBrush.Color = value
                Invalidate()
            End If
        End Set
    End Property

    'Property used to define and control the active regions on a graphic object 
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("HMI - Active Definition Info")> _
    Public ReadOnly Property AnimateSmokeDefinitions() As List(Of HMIActiveConditionDefinition)
        Get
            Return MyBase.ActiveDefinitions.Item(mCONST_ACTIVEKEY)
        End Get
    End Property

#End Region

#Region "Public Methods"

    Private mCONST_ACTIVEKEY As String = "AnimateSmoke"

    ''' <summary>
    ''' Registers one empty definition list under the smoke key and creates two outline paths and
    ''' two smoke paths. SetSmokePoints fills the point grid here, but the paths stay empty until
    ''' Resize or OutlineWidth runs SetPaths.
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
        mInteriorBrush = New SolidBrush(Me.InactiveColor)

        'Prepare pen
        mPen = New Pen(Me.OutlineColor, Me.OutlineWidth)

        'Prepare paths
        ReDim mPathOutline(1)
        For i As Integer = 0 To 1
            mPathOutline(i) = New GraphicsPath
        Next

        ReDim mPathSmoke(1)
        For i As Integer = 0 To 1
            mPathSmoke(i) = New GraphicsPath
        Next

        SetSmokePoints()
    End Sub

    ''' <summary>
    ''' The brushes, pen and all four paths are disposed only on explicit disposal, before the base
    ''' class is called.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            mOutlineBrush.Dispose()
            mInteriorBrush.Dispose()
            mPen.Dispose()
            For Each disposable As IDisposable In mPathOutline
                disposable.Dispose()
            Next
            For Each disposable As IDisposable In mPathSmoke
                disposable.Dispose()
            Next
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

#Region "Private Methods"

    Private Sub SetPaths()
        Dim path As GraphicsPath
        ' Every path is reset because AddEllipse, AddLine, AddArc and AddCurve append. Without the
        ' reset, each resize or animation step would pile new shapes onto the old ones.
        For Each path In mPathOutline
            path.Reset()
        Next
        For Each path In mPathSmoke
            path.Reset()
        Next

        SetStackPaths()
        SetSmokePaths()
    End Sub

    Private Sub PaintPaths(ByVal grph As Graphics)
        ' The counter limits the fill to the first outline path, the rim ellipse. Later outline
        ' paths are only stroked, so the body stays hollow.
        Dim i As Integer = 0
        For Each path As GraphicsPath In mPathOutline
            If i = 0 Then
                grph.FillPath(mInteriorBrush, path)
                i = i + 1
            End If
            grph.DrawPath(mPen, path)
        Next

        For Each path As GraphicsPath In mPathSmoke
            grph.DrawPath(mPen, path)
        Next
    End Sub

    ''' <summary>
    ''' The rim is an ellipse at x = w/8, 3/4 of the width wide and h/12 tall. The body runs from
    ''' the rim's left end down to the bottom-left, around a bottom arc, and back up to the rim's
    ''' right end. For example, w=80, h=120 and pen 2 give the ellipse (10,25,60,10), a line from
    ''' (10,30) to (1,110), an arc box (1,101,78,18), and a line from (79,110) to (70,30).
    ''' </summary>
    Private Sub SetStackPaths()
        Dim p As Single = mPen.Width
        Dim w As Integer = Me.Width
        Dim h As Integer = Me.Height
        Dim pMin As Integer = Math.Floor(p / 2)
        Dim pMax As Integer = Math.Ceiling(p / 2)

        mPathOutline(0).AddEllipse(New Rectangle(w \ 8, (5 * h \ 24), 3 * w \ 4, h \ 12))

        Dim p1 As New Point(w \ 8, (h \ 4))
        Dim p2 As New Point(pMin, 11 * h \ 12)
        mPathOutline(1).AddLine(p1, p2)
        ' The arc needs positive dimensions, so it is skipped when the control has no area.
        If h > 0 AndAlso w > 0 Then
            ' Starting at 180 degrees with a -180 sweep traces the lower half of the box. The arc
            ' therefore begins at the left line's end and finishes where the right line starts.
            mPathOutline(1).AddArc(pMin, (5 * h \ 6) + pMin, w - pMin - pMax, h - pMax - (5 * h \ 6) - pMin, 180, -180)
        End If

        p1 = New Point(w - pMax, 11 * h \ 12)
        p2 = New Point(w \ 8 + 3 * w \ 4, h \ 4)
        mPathOutline(1).AddLine(p1, p2)
    End Sub

    ''' <summary>
    ''' Each array is a grid for one trail: three columns (left, left + w/16, left + w/8) at the top
    ''' and bottom rows, and two columns on the rows between, stepping down by h/32 to h/4.
    ''' </summary>
    Private mSmokePtsA(19) As Point
    Private mSmokePtsB(19) As Point

    ''' <summary>
    ''' The grid must be recomputed whenever the size changes, because SetSmokePaths reads these
    ''' stored points rather than the current size.
    ''' </summary>
    Private Sub SetSmokePoints()
        Dim p As Single = mPen.Width
        Dim w As Integer = Me.Width
        Dim h As Integer = Me.Height
        Dim pMin As Integer = Math.Floor(p / 2)

        'Set points for first smoke ring
        mSmokePtsA(0) = New Point(w \ 3, pMin)
        mSmokePtsA(1) = New Point(w \ 3 + w \ 16, pMin)
        mSmokePtsA(2) = New Point(w \ 3 + w \ 8, pMin)

        mSmokePtsA(3) = New Point(w \ 3, h \ 32)
        mSmokePtsA(4) = New Point(w \ 3 + w \ 8, h \ 32)

        mSmokePtsA(5) = New Point(w \ 3, h \ 16)
        mSmokePtsA(6) = New Point(w \ 3 + w \ 8, h \ 16)
        mSmokePtsA(7) = New Point(w \ 3, 3 * h \ 32)
        mSmokePtsA(8) = New Point(w \ 3 + w \ 8, 3 * h \ 32)

        mSmokePtsA(9) = New Point(w \ 3, h \ 8)
        mSmokePtsA(10) = New Point(w \ 3 + w \ 8, h \ 8)
        mSmokePtsA(11) = New Point(w \ 3, 5 * h \ 32)
        mSmokePtsA(12) = New Point(w \ 3 + w \ 8, 5 * h \ 32)
        mSmokePtsA(13) = New Point(w \ 3, 3 * h \ 16)
        mSmokePtsA(14) = New Point(w \ 3 + w \ 8, 3 * h \ 16)

        mSmokePtsA(15) = New Point(w \ 3, 7 * h \ 32)
        mSmokePtsA(16) = New Point(w \ 3 + w \ 8, 7 * h \ 32)

        mSmokePtsA(17) = New Point(w \ 3, h \ 4)
        mSmokePtsA(18) = New Point(w \ 3 + w \ 16, h \ 4)
        mSmokePtsA(19) = New Point(w \ 3 + w \ 8, h \ 4)

        'Set points for the second smoke ring
        mSmokePtsB(0) = New Point(5 * w \ 8, pMin)
        mSmokePtsB(1) = New Point(5 * w \ 8 + w \ 16, pMin)
        mSmokePtsB(2) = New Point(5 * w \ 8 + w \ 8, pMin)

        mSmokePtsB(3) = New Point(5 * w \ 8, h \ 32)
        mSmokePtsB(4) = New Point(5 * w \ 8 + w \ 8, h \ 32)

        mSmokePtsB(5) = New Point(5 * w \ 8, h \ 16)
        mSmokePtsB(6) = New Point(5 * w \ 8 + w \ 8, h \ 16)
        mSmokePtsB(7) = New Point(5 * w \ 8, 3 * h \ 32)
        mSmokePtsB(8) = New Point(5 * w \ 8 + w \ 8, 3 * h \ 32)

        mSmokePtsB(9) = New Point(5 * w \ 8, h \ 8)
        mSmokePtsB(10) = New Point(5 * w \ 8 + w \ 8, h \ 8)
        mSmokePtsB(11) = New Point(5 * w \ 8, 5 * h \ 32)
        mSmokePtsB(12) = New Point(5 * w \ 8 + w \ 8, 5 * h \ 32)
        mSmokePtsB(13) = New Point(5 * w \ 8, 3 * h \ 16)
        mSmokePtsB(14) = New Point(5 * w \ 8 + w \ 8, 3 * h \ 16)

        mSmokePtsB(15) = New Point(5 * w \ 8, 7 * h \ 32)
        mSmokePtsB(16) = New Point(5 * w \ 8 + w \ 8, 7 * h \ 32)

        mSmokePtsB(17) = New Point(5 * w \ 8, h \ 4)
        mSmokePtsB(18) = New Point(5 * w \ 8 + w \ 16, h \ 4)
        mSmokePtsB(19) = New Point(5 * w \ 8 + w \ 8, h \ 4)
    End Sub

    ''' <summary>
    ''' This is the current smoke frame; Flash changes it and SetSmokePaths reads it to pick the
    ''' curve.
    ''' </summary>
    Private mIntFlashIncrement As Integer = 0

    ''' <summary>
    ''' Each case joins alternating left and right grid points into a cardinal spline, giving a wavy
    ''' trail; frames differ in which points they pick. For example, w=96 and h=128 with frame 0
    ''' give the left curve (32,1), (44,8), (32,16), (44,24), (32,32).
    ''' </summary>
    Private Sub SetSmokePaths()
        Select Case mIntFlashIncrement
            Case 0
                mPathSmoke(0).AddCurve(New Point() {mSmokePtsA(0), mSmokePtsA(6), mSmokePtsA(9), mSmokePtsA(14), mSmokePtsA(17)})
                mPathSmoke(1).AddCurve(New Point() {mSmokePtsB(0), mSmokePtsB(6), mSmokePtsB(9), mSmokePtsB(14), mSmokePtsB(17)})
            Case 1
                mPathSmoke(0).AddCurve(New Point() {mSmokePtsA(1), mSmokePtsA(4), mSmokePtsA(7), mSmokePtsA(11), mSmokePtsA(14), mSmokePtsA(17)})
                mPathSmoke(1).AddCurve(New Point() {mSmokePtsB(1), mSmokePtsB(4), mSmokePtsB(7), mSmokePtsB(11), mSmokePtsB(14), mSmokePtsB(17)})
            Case 2
                mPathSmoke(0).AddCurve(New Point() {mSmokePtsA(2), mSmokePtsA(5), mSmokePtsA(10), mSmokePtsA(13), mSmokePtsA(19)})
                mPathSmoke(1).AddCurve(New Point() {mSmokePtsB(2), mSmokePtsB(5), mSmokePtsB(10), mSmokePtsB(13), mSmokePtsB(19)})
            Case 3
                mPathSmoke(0).AddCurve(New Point() {mSmokePtsA(1), mSmokePtsA(3), mSmokePtsA(8), mSmokePtsA(11), mSmokePtsA(16), mSmokePtsA(18)})
                mPathSmoke(1).AddCurve(New Point() {mSmokePtsB(1), mSmokePtsB(3), mSmokePtsB(8), mSmokePtsB(11), mSmokePtsB(16), mSmokePtsB(18)})
        End Select
    End Sub

    Private Sub HMIGraphicStack_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' The points must be refreshed before SetPaths, or the curves would be built from the
        ' previous size's grid.
        SetSmokePoints()
        SetPaths()
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        ' Antialiasing smooths the curved smoke and rim strokes drawn by PaintPaths.
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias

        PaintPaths(e.Graphics)
    End Sub

#End Region

    Private mblnFlashOn As Boolean = False

    Private mActiveStates As List(Of HMIActiveConditionDefinition) = Nothing

    Private Sub HMIGraphicStack_ActiveStatesReadComplete(ByVal sender As HMIGraphicBase, ByVal activeList As System.Collections.Generic.List(Of HMIActiveConditionDefinition)) Handles Me.ActiveStatesReadComplete
        ' Only the list is stored here. Whether it is non-empty decides whether Flash animates,
        ' and no colour is taken from it.
        mActiveStates = activeList
    End Sub


    ''' <summary>
    ''' The flashOn argument is stored but does not affect the frame. Each call with a non-empty
    ''' list advances the frame 0→1→2→0, and a missing or empty list forces frame 0. The paths are
    ''' rebuilt and repainted only when the frame actually changes.
    ''' </summary>
    Public Sub Flash(ByVal flashOn As Boolean) Implements IHMIControlFlash.Flash
        mblnFlashOn = flashOn

        Dim newFlashIncrement As Integer = 0
        If (mActiveStates Is Nothing OrElse mActiveStates.Count = 0) Then
            newFlashIncrement = 0
        Else
            newFlashIncrement = (mIntFlashIncrement + 1) Mod 3
        End If

        If Not mIntFlashIncrement = newFlashIncrement Then
            mIntFlashIncrement = newFlashIncrement
            SetPaths()
            Invalidate()
        End If
    End Sub
End Class
