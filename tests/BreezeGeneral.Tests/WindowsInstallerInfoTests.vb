Imports Breeze.General

' CreateObject("WindowsInstaller.Installer") reaches the HostStubs stand-in, filled here through AddProduct.
Public Class WindowsInstallerInfoTests

    ''' <summary>
    ''' Registers a product code, install state and property values with the
    ''' WindowsInstaller.Installer object that WindowsInstallerInfo gets through CreateObject.
    ''' </summary>
    Private Shared Sub Install(ByVal productCode As String, ByVal state As Integer, ByVal info As Dictionary(Of String, String))
        WindowsInstaller.Installer.AddProduct(productCode, state, info)
    End Sub

    <Fact>
    Public Sub Constructor_ReadsTheInstalledProduct()
        ' The product code must be the one the CommonFiles member looks up. State 5 maps to
        ' InstallStateEnum.Default and counts as installed, and the yyyymmdd InstallDate is
        ' expected back in yyyy-MM-dd form.
        Install("{735DE8F4-AB0D-11D6-A282-0050DA8379D9}", 5, New Dictionary(Of String, String) From {
                {"InstalledProductName", "Common Files"}, {"InstallDate", "20040315"}, {"InstallLocation", "C:\Common"},
                {"VersionString", "2.1.0"}, {"Publisher", "Maker"}, {"HelpLink", "http://127.0.0.1/help"}, {"HelpTelephone", "555"}})
        Using c As New Captured
            Dim info As New WindowsInstallerInfo(WindowsInstallerInfo.ProductEnum.CommonFiles)
            ' Reading a registered product raises no messages.
            Assert.Empty(c.Items)
            Assert.True(info.IsInstalled)
            Assert.Equal(WindowsInstallerInfo.InstallStateEnum.Default, info.ProductState)
            Assert.Equal("Common Files", info.InstalledProductName)
            Assert.Equal("2004-03-15", info.InstallDate)
            Assert.Equal("C:\Common", info.InstallLocation)
            Assert.Equal("2.1.0", info.VersionString)
            Assert.Equal("Maker|http://127.0.0.1/help|555", String.Join("|", info.Publisher, info.HelpLink, info.HelpTelephone))
        End Using
    End Sub

    <Fact>
    Public Sub UnknownProduct_GivesStateMinusOneAndEmptyDetails()
        ' Nothing is registered for this product: the state is Unknown, it is not installed, the
        ' name reads as empty and the date as Nothing.
        Dim info As New WindowsInstallerInfo(WindowsInstallerInfo.ProductEnum.Breeze)
        Assert.Equal(WindowsInstallerInfo.InstallStateEnum.Unknown, info.ProductState)
        Assert.False(info.IsInstalled)
        Assert.Equal("", info.InstalledProductName)
        Assert.Null(info.InstallDate)
    End Sub

    ' Installed for another user (2) counts as well as for this one (5).
    <Theory>
    <InlineData(2, True)>
    Public Sub IsInstalled_ByState(ByVal state As Integer, ByVal installed As Boolean)
        ' The code registered here is the one the chosen ProductEnum member looks up; state 2 is
        ' expected to count as installed.
        Install("{DBDFBF95-75FC-11D7-A330-0050DA8379D9}", state, New Dictionary(Of String, String))
        Assert.Equal(installed, New WindowsInstallerInfo(WindowsInstallerInfo.ProductEnum.Privelin).IsInstalled)
    End Sub

End Class
