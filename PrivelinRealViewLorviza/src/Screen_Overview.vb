Imports Privelin.IOS4

Partial Public Class Screen_Overview
    Inherits System.Windows.Forms.UserControl
    Implements Privelin.Realview.HMIControls.IHMIControl

    ''' <summary>
    ''' The class must implement every member of IHMIControl to compile. components stays Nothing
    ''' until it is assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Main resolves through the Privelin.IOS4 import, so removing that Imports line breaks this
    ''' declaration. mIOS is Nothing until it is assigned.
    ''' </summary>
    Private mIOS As Main

    ''' <summary>
    ''' Starts as Nothing until assigned.
    ''' </summary>
    Private mTabText As String

End Class
