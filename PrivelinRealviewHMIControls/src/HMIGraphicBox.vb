' Draws a rectangular HMI status box whose fill colour follows a list of active condition
' definitions, and defines the condition and tag classes those lists hold. The constructor
' registers one empty condition list under the key "BoxActive" in the base class's
' ActiveDefinitions collection, and the public ActiveDefinitions property hands that same list to
' the designer. When the base raises ActiveStatesReadComplete, the handler keeps the reported list
' and picks the fill colour; an owner then calls Flash repeatedly to alternate a flashing
' condition's colours. Both routes recolour the one shared fill brush in place and invalidate, and
' OnPaint fills and outlines the box with it before drawing Text in the outline colour.
Option Strict On
Option Explicit On
Option Infer On

Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.Control

''' <summary>
''' Defines the graphic object for a HMI status 'box' control
''' </summary>
Public Class HMIGraphicBox

    Inherits HMIGraphicBase
    Implements IHMIControlFlash

#Region " Private Members "

    ''' <summary>
    ''' The flash state of the control.
    ''' </summary>
    Private mblnFlashOn As Boolean = False

    ''' <summary>
    ''' Fill brush shared across paints: the read handler and Flash change its Color in place
    ''' instead of creating a new brush, and Dispose releases it.
    ''' </summary>
    Private mBrshInside As System.Drawing.SolidBrush
    ''' <summary>
    ''' The current color of the control.
    ''' </summary>
    Private mcolCurrentColor As Color

    ''' <summary>
    ''' Last list passed to ActiveStatesReadComplete, Nothing until the first read. Index 0 gives
    ''' the active or flash-on colour and index 1 the flash-off colour; Flash does nothing while
    ''' this is Nothing or empty.
    ''' </summary>
    Private mActiveStates As List(Of HMIActiveConditionDefinition)

    ''' <summary>
    ''' The constructor and the ActiveDefinitions property must use this same key, or the property's
    ''' lookup finds no list.
    ''' </summary>
    Private MCONST_ACTIVEKEY As String = "BoxActive"

    ''' <summary>
    ''' The horizontal alignment of the graphic text.
    ''' </summary>
    Private mHorizontalTextAlignment As StringAlignment = StringAlignment.Center
    ''' <summary>
    ''' The vertical alignment of the graphic text.
    ''' </summary>
    Private mVerticalTextAlignment As StringAlignment = StringAlignment.Center

    ''' <summary>
    ''' The format flags for the graphic text.
    ''' </summary>
    Private mFormatFlags As StringFormatFlags

    ''' <summary>
    ''' The top padding for the graphic text.
    ''' </summary>
    Private mPadTop As Short
    ''' <summary>
    ''' The left padding for the graphic text.
    ''' </summary>
    Private mPadLeft As Short
    ''' <summary>
    ''' The rotation of the graphic text.
    ''' </summary>
    Private mRotate As Short

#End Region

#Region " Delegates "

#End Region

#Region " Constructors "

    ''' <summary>
    ''' Leaves the base collection holding only this control's list, and gives the brush the
    ''' inactive colour so the box paints as inactive before any state has been read.
    ''' </summary>
    Public Sub New()

        MyBase.New()

        mActiveStates = Nothing

        ' Empties the base collection so the Add below registers this control's key as its only
        ' entry.
        MyBase.ActiveDefinitions.Clear()

        'make sure paths are set up
        Dim actDef As New List(Of HMIActiveConditionDefinition)

        MyBase.ActiveDefinitions.Add(MCONST_ACTIVEKEY, actDef)

        'get the current color should be set to the base inactive color
        mcolCurrentColor = MyBase.InactiveColor
        mBrshInside = New SolidBrush(mcolCurrentColor)

    End Sub

    ''' <summary>
    ''' Releases the long-lived fill brush only on explicit disposal; the pen, outline brush, paths
    ''' and StringFormat are created and released inside each OnPaint.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            mBrshInside.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

#Region " Public Properties "

    <Category("Appearance")> _
    Public Overrides Property OutlineColor() As System.Drawing.Color
        Get
            Return MyBase.OutlineColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            MyBase.OutlineColor = value
            ' A redraw is enough because OnPaint builds its pen and text brush from OutlineColor
            ' on every paint.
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
            ' OnPaint derives both the pen width and the inset of the outline from OutlineWidth,
            ' so repainting applies the new value.
            Invalidate()
        End Set
    End Property

    <Category("Appearance")> _
    Public Overrides Property InactiveColor() As Drawing.Color
        Get
            Return MyBase.InactiveColor
        End Get
        Set(ByVal value As Drawing.Color)

            ' mcolCurrentColor follows the new inactive colour only if it still equals the old
            ' one: with Gray inactive and mcolCurrentColor Gray, setting Red moves it to Red; if
            ' it held another colour it is left unchanged and no redraw is requested.
            Dim prevFill As Color = MyBase.InactiveColor
            MyBase.InactiveColor = value

            'if we aren't active, change the inner brush color
            If prevFill.Equals(mcolCurrentColor) Then
                mcolCurrentColor = value
                Invalidate()
            End If

        End Set
    End Property

    <Category("Appearance")> _
    Public Property HorizontalTextAlignment() As StringAlignment
        Get
            Return mHorizontalTextAlignment
        End Get
        Set(ByVal value As StringAlignment)
            mHorizontalTextAlignment = value
            Invalidate()
        End Set
    End Property

    <Category("Appearance")> _
    Public Property VerticalTextAlignment() As StringAlignment
        Get
            Return mVerticalTextAlignment
        End Get
        Set(ByVal value As StringAlignment)
            mVerticalTextAlignment = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Passed unchanged to StringFormat.FormatFlags in OnPaint; the default of 0 sets no flags.
    ''' </summary>
    <Category("Appearance")> _
    Public Property FormatFlags() As StringFormatFlags
        Get
            Return mFormatFlags
        End Get
        Set(ByVal value As StringFormatFlags)
            mFormatFlags = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' PadLeft and PadTop move only the text rectangle, shifting its origin and shrinking its size
    ''' by the same amount: PadLeft 5 on a 100-wide box gives text from x=5 with width 95. The
    ''' outline is not affected.
    ''' </summary>
    <Category("Appearance")> _
    Public Property PadLeft() As Short
        Get
            Return mPadLeft
        End Get
        Set(ByVal value As Short)
            mPadLeft = value
            Invalidate()
        End Set
    End Property

    <Category("Appearance")> _
    Public Property PadTop() As Short
        Get
            Return mPadTop
        End Get
        Set(ByVal value As Short)
            mPadTop = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Read-only with Content serialization, so the designer fills the existing "BoxActive" list
    ''' rather than assigning a new one.
    ''' </summary>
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
    ''' The outline is computed from Width and Height during each paint, so a size change needs only
    ''' a redraw.
    ''' </summary>
    Private Sub HMIGraphicBox_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        Invalidate()
    End Sub

    ''' <summary>
    ''' Builds the geometry afresh on every paint from the current size and outline width, then
    ''' fills with the shared brush, strokes the outline and draws Text on top in the outline
    ''' colour.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)

        'create the rect for text
        'pad the rectangle...
        Dim rect As New RectangleF(PadLeft, PadTop, Me.Width - PadLeft, Me.Height - PadTop)
        Dim SF As StringFormat = New StringFormat

        ' The inset is split into floor and ceiling halves of the pen width: with OutlineWidth 3,
        ' Big is 1 and Small is 2, so on a 100x50 control the outline corners are (1,1) and
        ' (98,48).
        Dim OutlineWidthOffsetBig As Integer = CType(System.Math.Floor(0.5 * OutlineWidth), Integer)
        Dim OutlineWidthOffsetSmall As Integer = CType(System.Math.Ceiling(0.5 * OutlineWidth), Integer)

        Dim GraphicPath As New GraphicsPath
        Dim RegionPath As New GraphicsPath
        Dim outlineBrush As New System.Drawing.SolidBrush(OutlineColor)
        Dim vPen As New System.Drawing.Pen(outlineBrush, OutlineWidth)

        ' The five points trace the inset rectangle and return to the start; CloseFigure then
        ' joins the last segment to the first as a proper corner.
        GraphicPath.AddLines(New Point() {New Point(OutlineWidthOffsetBig, OutlineWidthOffsetBig), New Point(Width - OutlineWidthOffsetSmall, OutlineWidthOffsetBig), New Point(Width - OutlineWidthOffsetSmall, Height - OutlineWidthOffsetSmall), New Point(OutlineWidthOffsetBig, Height - OutlineWidthOffsetSmall), New Point(OutlineWidthOffsetBig, OutlineWidthOffsetBig)})
        GraphicPath.CloseFigure()
        RegionPath.AddRectangle(New Rectangle(OutlineWidthOffsetBig, OutlineWidthOffsetBig, Me.Width - OutlineWidthOffsetSmall, Me.Height - OutlineWidthOffsetSmall))

        ' The fill comes before the stroke so the outline is drawn over the fill's edge.
        e.Graphics.FillPath(mBrshInside, GraphicPath)

        e.Graphics.DrawPath(vPen, GraphicPath)

        SF.Alignment = HorizontalTextAlignment
        SF.LineAlignment = VerticalTextAlignment
        ' StringFormat.Alignment sets the horizontal position and LineAlignment the vertical one
        ' within the padded rectangle.
        SF.FormatFlags = FormatFlags

        'draw the text in the outline color
        e.Graphics.DrawString(Text, Font, outlineBrush, rect, SF)

        ' These objects exist only for this paint and are released here; only mBrshInside lives
        ' across paints.
        vPen.Dispose()
        outlineBrush.Dispose()
        GraphicPath.Dispose()
        RegionPath.Dispose()
        SF.Dispose()

    End Sub

    ''' <summary>
    ''' Picks the colour: no states gives InactiveColor; a non-flashing first state gives its
    ''' colour; a flashing first state gives its colour while the last Flash call was on, otherwise
    ''' the second state's colour, or InactiveColor when there is only one. Example: [Red flashing,
    ''' Yellow] with flash off gives Yellow.
    ''' </summary>
    Private Sub HMIGraphicBox_ActiveStatesReadComplete(ByVal sender As HMIGraphicBase, ByVal activeList As System.Collections.Generic.List(Of HMIActiveConditionDefinition)) Handles Me.ActiveStatesReadComplete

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
        If mBrshInside.Color.Equals(col) = False Then
            ' The redraw is requested only when the colour actually changes, so repeated reads
            ' with unchanged state cause no repaint.
            mBrshInside.Color = col
            Invalidate()
        End If

    End Sub

#End Region

#Region " IHMIControlFlash Implementation "

    ''' <summary>
    ''' Call from owner container class to flash graphic (gauge)
    ''' </summary>
    ''' <param name="flashOn"></param>
    ''' <remarks></remarks>
    Public Sub Flash(ByVal flashOn As Boolean) Implements IHMIControlFlash.Flash

        ' The phase is stored even when the method exits early, so the next read handler uses the
        ' current phase.
        mblnFlashOn = flashOn

        'just fill with flash color
        If mActiveStates Is Nothing OrElse mActiveStates.Count = 0 OrElse mActiveStates(0).Flash = False Then
            ' Without a flashing first state, the colour set by the read handler stays as it is.
            Exit Sub
        End If

        'get new color
        Dim col As Color = MyBase.InactiveColor

        ' Flash on gives the first state's colour; flash off gives the second state's colour if
        ' present, otherwise InactiveColor.
        If mblnFlashOn Then
            col = mActiveStates(0).Color
        ElseIf mActiveStates.Count > 1 Then
            col = mActiveStates(1).Color
        End If

        'if new color different than current color
        'update graphic
        If mBrshInside.Color.Equals(col) = False Then
            mBrshInside.Color = col
            Invalidate()
        End If

    End Sub

#End Region


End Class

''' <summary>
''' HMI Active Condition descriptive information
''' </summary>
''' <remarks></remarks>
Public Class HMIActiveConditionDefinition

#Region " Private Members "

    ''' <summary>
    ''' Returned by ToString, so this is the text shown wherever the condition is listed.
    ''' </summary>
    Private mDescription As String = ""
    ''' <summary>
    ''' Kept only by the parameterless constructor; the other constructors overwrite it.
    ''' </summary>
    Private mColor As Color = Color.LightGreen
    ''' <summary>
    ''' Indicates if condition shold be flashed
    ''' </summary>
    ''' <remarks></remarks>
    Private mFlash As Boolean = False

    Private mTagDefinitions As List(Of HMIActiveTagDefinition)

#End Region

#Region " Constructors "

    ''' <summary>
    ''' Starts with an empty tag list so tags can be added through the read-only TagDefinitions
    ''' property.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        mTagDefinitions = New List(Of HMIActiveTagDefinition)
    End Sub

    Public Sub New(ByVal desc As String, ByVal col As Color, ByVal blink As Boolean)
        MyBase.New()

        mDescription = desc
        mColor = col
        mFlash = blink
        mTagDefinitions = New List(Of HMIActiveTagDefinition)
    End Sub

    Public Sub New(ByVal desc As String, ByVal col As Color, ByVal blink As Boolean, ByVal TagDefinitions As List(Of HMIActiveTagDefinition))
        MyBase.New()

        mDescription = desc
        mColor = col
        mFlash = blink
        mTagDefinitions = New List(Of HMIActiveTagDefinition)
        ' The caller's list replaces the new one, so this object shares that list with the caller,
        ' and TagDefinitions is Nothing if Nothing is passed.
        mTagDefinitions = TagDefinitions
    End Sub

#End Region


#Region " Required Override "

    Public Overrides Function ToString() As String
        Return mDescription
    End Function

#End Region

#Region " Public Properties "
    Public Property Description() As String
        Get
            Return mDescription
        End Get
        Set(ByVal value As String)
            mDescription = value
        End Set
    End Property

    Public Property Color() As Color
        Get
            Return mColor
        End Get
        Set(ByVal value As Color)
            mColor = value
        End Set
    End Property

    ''' <summary>
    ''' HMIGraphicBox looks at this only on the first entry of the active list, to decide whether to
    ''' alternate colours.
    ''' </summary>
    Public Property Flash() As Boolean
        Get
            Return mFlash
        End Get
        Set(ByVal value As Boolean)
            mFlash = value
        End Set
    End Property

    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TagDefinitions() As List(Of HMIActiveTagDefinition)
        Get
            Return mTagDefinitions
        End Get
    End Property

#End Region

End Class

''' <summary>
''' Names one tag and whether a true reading counts as active; the parameterless constructor gives
''' an empty tag name with active-on-true.
''' </summary>
Public Class HMIActiveTagDefinition

#Region " Private Members "

    ''' <summary>
    ''' Tag to read.  Only first 'word' - Read as boolean
    ''' </summary>
    Private mTagToRead As String
    ''' <summary>
    ''' Retrieve only works on true value
    ''' </summary>
    Private mActiveOnTrue As Boolean

#End Region

#Region " Constructors "

    Public Sub New()
        MyBase.New()
        mTagToRead = ""
        mActiveOnTrue = True
    End Sub
    Public Sub New(ByVal tagname As String, ByVal trueisactive As Boolean)
        MyBase.New()
        Me.mTagToRead = tagname
        mActiveOnTrue = trueisactive
    End Sub

#End Region

#Region " Properties "
    Public Property TagToRead() As String
        Get
            Return mTagToRead
        End Get
        Set(ByVal value As String)
            mTagToRead = value
        End Set
    End Property

    Public Property ActiveOnTrue() As Boolean
        Get
            Return mActiveOnTrue
        End Get
        Set(ByVal value As Boolean)
            mActiveOnTrue = value
        End Set
    End Property


#End Region

#Region " Overrides "

    Public Overrides Function ToString() As String
        Return "Tag: " & Me.mTagToRead
    End Function

#End Region

End Class
