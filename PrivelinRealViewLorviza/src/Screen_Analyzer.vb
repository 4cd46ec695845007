Imports Privelin.Realview.HMIControls


Partial Public Class Screen_Analyzer
    Inherits System.Windows.Forms.UserControl

    Implements Privelin.Realview.HMIControls.IHMIControl

    'Required by the Windows Form Designer

    ' Local variables.
    Private mIOS As Privelin.IOS4.Main          'Class which will tie the application to the IOS.
    Private mTabText As String         'Tab Text.  This string will be displayed in the tab.

    ''' <summary>
    ''' Fields declared WithEvents start as Nothing. InitializeComponent is called before anything
    ''' else, so no code in this control reaches a field before that call has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only when Dispose is called from code. On the finalizer path it is
        ' False, and the managed components may already have been finalized, so they are touched
        ' only when this flag is set.
        If disposing Then
            ' The container may never have been created, so this check stops Dispose from throwing
            ' a NullReferenceException in that case.
            If Not (components Is Nothing) Then
                ' Disposing the container releases every component registered in it with this one
                ' call, so those components need no separate cleanup here.
                components.Dispose()
            End If
        End If
        ' The base call runs whether disposing is True or False. It releases the UserControl's own
        ' window handle and child controls, so it must not be moved inside the If block or
        ' skipped.
        MyBase.Dispose(disposing)
    End Sub

End Class
