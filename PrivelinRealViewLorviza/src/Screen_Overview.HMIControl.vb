' Drives an HMI overview screen by forwarding the IHMIControl operations down its control tree.
' Each operation walks the Controls collection recursively. A child whose type implements
' IHMIControl receives the call and is not descended into. Any other child is treated as a
' container and searched further. On load, the flash control collects flashable controls from the
' same tree.
Imports Privelin.Realview.HMIControls
Imports Privelin.UserSettings
Imports Privelin.Licensing
Partial Public Class Screen_Overview
    Inherits System.Windows.Forms.UserControl
    Implements IHMIControl

#Region " iHMIControl implementation"


#Region " Idle Loop / Drawing "

    Private Sub UserControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Enumerate and add flashable controls in current form collection
        ' Watch out when adding flashable controls to any child user control.
        ' Flashable controls added in any child user control already added here will get duplicated.
        HmiFlashControl1.FindFlashableControls(Controls)
    End Sub

#End Region

    ''' <summary>
    ''' Text is redirected to the ScreenTitle label, so setting the control's Text changes the
    ''' visible title.
    ''' </summary>
    Public Overrides Property Text() As String
        Get
            Return ScreenTitle.Text
        End Get
        Set(ByVal Value As String)
            ScreenTitle.Text = Value
        End Set
    End Property

    Public Property TabText() As String
        Get
            ' When UtilityMethods.IsStringNZ reports true for the stored value, the screen title
            ' from Text is returned instead of mTabText.
            If UtilityMethods.IsStringNZ(mTabText) Then
                Return Text
            Else
                Return mTabText
            End If
        End Get
        Set(ByVal Value As String)
            mTabText = Value
        End Set
    End Property

    Public Sub ChangeTagnamePrefixes(ByVal sourcePrefix As String, _
                                        ByVal targetPrefix As String) _
                               Implements IHMIControl.ChangeTagnamePrefixes
        ChangeTagnamePrefixesForChildControls(Controls, sourcePrefix, targetPrefix)
    End Sub

    Private Overloads Sub ChangeTagnamePrefixesForChildControls(ByVal col As Control.ControlCollection, _
                                                                ByVal sourcePrefix As String, _
                                                                ByVal targetPrefix As String)

        If col Is Nothing Then Exit Sub
        Dim con As Control
        For Each con In col
            ' The interface is looked up by its full name with case ignored. A match means that
            ' child handles its own descendants, so recursion stops there.
            If Not (con.GetType.GetInterface( _
                        "Privelin.Realview.HMIControls.IHMIControl", True) Is Nothing) Then
                CType(con, IHMIControl).ChangeTagnamePrefixes(sourcePrefix, targetPrefix)
            Else
                ' container control
                ChangeTagnamePrefixesForChildControls(con.Controls, sourcePrefix, targetPrefix)
            End If
        Next con
    End Sub

    Public Overloads Property IOS() As Privelin.IOS4.Main Implements IHMIControl.IOS
        Get
            Return mIOS
        End Get
        Set(ByVal newValue As Privelin.IOS4.Main)
            mIOS = newValue
            ' The field is assigned first because the child walk reads mIOS, not the argument.
            ' Controls added later only receive it on the next assignment.
            SetIOSForChildControls(Controls)
        End Set
    End Property

    Private Overloads Sub SetIOSForChildControls(ByVal col As Control.ControlCollection)
        If col Is Nothing Then Exit Sub
        Dim con As Control
        For Each con In col
            If Not (con.GetType.GetInterface( _
                        "Privelin.Realview.HMIControls.IHMIControl", True) Is Nothing) Then
                CType(con, IHMIControl).IOS = mIOS
            Else
                ' container control 
                SetIOSForChildControls(con.Controls)
            End If
        Next con
    End Sub

    Public Overloads Sub RefreshData() Implements IHMIControl.RefreshData
        RefreshDataForChildControls(Controls)
    End Sub

    Private Overloads Sub RefreshDataForChildControls(ByVal col As Control.ControlCollection)
        If col Is Nothing Then Exit Sub
        Dim con As Control
        For Each con In col
            ' The visibility check uses the label's text as it stands before this pass refreshes
            ' it below. The label is reached only if no IHMIControl ancestor ends the walk first.
            If con.Name = "HmiLabel12" Then
                If con.Text = "0" Then
                    con.Visible = False
                Else
                    con.Visible = True
                End If
            End If
            If Not (con.GetType.GetInterface( _
                           "Privelin.Realview.HMIControls.IHMIControl", True) Is Nothing) Then
                CType(con, IHMIControl).RefreshData()
            Else

                ' container control 
                RefreshDataForChildControls(con.Controls)
            End If

        Next con
    End Sub


#End Region

End Class
