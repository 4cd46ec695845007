Imports System.ComponentModel

Public Class HMIFlashControl
    Inherits System.ComponentModel.Component

    Private mFlashableControls As New Collection
    Private mFlashIsOn As Boolean
    Private Const DefaultFlashInterval As Integer = 400

    Public Sub New(ByVal Container As IContainer)
        MyClass.New()
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Enabled = True                  'always start Enabled
        Interval = DefaultFlashInterval 'set the default Interval
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '  Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    Protected WithEvents FlashTimer As System.Windows.Forms.Timer

    '  NOTE: The following procedure is required by the Component Designer
    '  It can be modified using the Component Designer.
    '  Do not modify it using the code editor.
    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        FlashTimer = New System.Windows.Forms.Timer(components)
        '
        'FlashTimer
        '
        'Do not set Enabled and Interval here; the defaults are set in the constructor
        '
    End Sub


    <DefaultValue(DefaultFlashInterval)> _
    Public Property Interval() As Integer
        Get
            Return FlashTimer.Interval
        End Get
        Set(ByVal value As Integer)
            If value >= 0 Then
                FlashTimer.Interval = value
            End If
        End Set
    End Property

    <DefaultValue(True)> _
    Public Property Enabled() As Boolean
        Get
            Return FlashTimer.Enabled
        End Get
        Set(ByVal value As Boolean)
            FlashTimer.Enabled = value
            If (Not FlashTimer.Enabled) Then
                'Turn the flash to ON State (the tick toggles it) and send notifications to the Flash controls
                mFlashIsOn = False
                FlashTimer_Tick(FlashTimer, New System.EventArgs)
            End If
        End Set
    End Property


    Private Sub FlashTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FlashTimer.Tick
        'Toggle the visual On state of the flashable controls
        If mFlashableControls Is Nothing Then Exit Sub  'Dont flash when you have nothing to flash

        mFlashIsOn = (Not mFlashIsOn)

        'Now notify each flashing control if it is on/off
        '(Its up to them what they do with that information!)
        Dim FlashingControl As IHMIControlFlash
        For Each FlashingControl In mFlashableControls
            FlashingControl.Flash(mFlashIsOn)
        Next
    End Sub

    '-------------------------------------------------------------------------------
    'Finds and stores all flashable controls as IHMIControlFlash interfaces in the 
    'ControlCollection that implement the Flash interface.
    Public Sub FindFlashableControls(ByVal col As Control.ControlCollection)
        Dim ctrl As Control
        For Each ctrl In col
            If ctrl.GetType().GetInterface( _
                "Privelin.Realview.HMIControls.IHMIControlFlash", _
                True) IsNot Nothing Then
                Me.mFlashableControls.Add(CType(ctrl, IHMIControlFlash))
            Else
                FindFlashableControls(ctrl.Controls)
            End If
        Next
    End Sub

End Class
