' Provides shared helpers for HMI controls: rewriting tag-name prefixes, pushing an IOS instance,
' a data refresh, a prefix change or a keyboard-popup flag down a tree of WinForms controls, and
' naming the tab page that contains a control. Each tree walker visits a control collection
' recursively. It hands the call to any control that exposes the IHMIControl interface and
' descends only into controls that don't, so an HMI control's own children are left to that
' control.
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports Breeze.General


''' <summary>
''' Common code used by many HMI controls
''' </summary>
Public Module HMIControlUtilities
    ''' <summary>
    ''' Returns a tagname with the source prefix changed to the target prefix
    ''' </summary>
    Public Function SwapTagPrefix(ByVal strSourcePrefix As String, ByVal strTargetPrefix As String, ByVal strSourceTagName As String) As String
        ' Matching ignores case, but only the prefix's length is removed, so the tag keeps its own
        ' casing after the prefix; e.g. source "plc1.", target "PLC2.", tag "Plc1.Speed" gives
        ' "PLC2.Speed". An empty source prefix always matches and just prepends the target.
        If strSourceTagName.ToUpper.StartsWith(strSourcePrefix.ToUpper) Then
            Return strTargetPrefix & strSourceTagName.Remove(0, strSourcePrefix.Length)
        Else
            ' Tags without the prefix come back unchanged.
            Return strSourceTagName
        End If
    End Function

    ''' <summary>
    ''' Recursive function
    ''' </summary>
    Public Sub SetIOSForChildControls(ByVal ctrlCol As Control.ControlCollection, ByVal ios As IOS4.Main)
        ' Stops the recursion on a missing collection.
        If ctrlCol Is Nothing Then
            Exit Sub
        End If
        For Each hmiCtrl As Control In ctrlCol
            ' The interface is found by its full name with case ignored, and the control is then
            ' cast to IHMIControl.
            If Not (hmiCtrl.GetType.GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) Is Nothing) Then
                CType(hmiCtrl, IHMIControl).IOS = ios
            Else
                SetIOSForChildControls(hmiCtrl.Controls, ios)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Recursive function
    ''' </summary>
    Public Sub RefreshDataForChildControls(ByVal ctrlCol As Control.ControlCollection)
        If ctrlCol Is Nothing Then
            Exit Sub
        End If
        For Each hmiCtrl As Control In ctrlCol
            If Not (hmiCtrl.GetType.GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) Is Nothing) Then
                CType(hmiCtrl, IHMIControl).RefreshData()
            Else
                RefreshDataForChildControls(hmiCtrl.Controls)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Recursive function 
    ''' </summary>
    Public Sub ChangeTagnamePrefixesForChildControls(ByVal ctrlCol As Control.ControlCollection, ByVal sourcePrefix As String, ByVal targetPrefix As String)
        If ctrlCol Is Nothing Then
            Exit Sub
        End If
        For Each hmiCtrl As Control In ctrlCol
            If Not (hmiCtrl.GetType.GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) Is Nothing) Then
                CType(hmiCtrl, IHMIControl).ChangeTagnamePrefixes(sourcePrefix, targetPrefix)
            Else
                ChangeTagnamePrefixesForChildControls(hmiCtrl.Controls, sourcePrefix, targetPrefix)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Recursive function 
    ''' </summary>
    Public Sub SetKeyboardPopupForChildControls(ByVal ctrlCol As Control.ControlCollection, ByVal enable As Boolean)
        If ctrlCol Is Nothing Then
            Exit Sub
        End If
        For Each hmiCtrl As Control In ctrlCol
            If Not (hmiCtrl.GetType.GetInterface("Privelin.Realview.HMIControls.IHMIControl", True) Is Nothing) Then
                ' HMI controls other than HMIEditBox are skipped here and not searched further.
                If TypeOf (hmiCtrl) Is HMIEditBox Then
                    CType(hmiCtrl, HMIEditBox).PopupKeyboard = enable
                End If
            Else
                SetKeyboardPopupForChildControls(hmiCtrl.Controls, enable)
            End If
        Next

    End Sub


    Public Function GetParentTab(ByVal c As Control) As String

        ' Compares exact types, so a class derived from TabPage is treated as an ordinary parent;
        ' e.g. a page titled "Motors" gives "Motors tab: ".
        If c.GetType.Equals(New TabPage().GetType) Then
            Return c.Text & " tab: "
        ElseIf Not (c.Parent Is Nothing) Then
            Return GetParentTab(c.Parent)
        End If

        ' Returned when no TabPage is found among the control's ancestors.
        Return ""
    End Function
End Module
