Option Explicit On

Imports System.Runtime.InteropServices

Imports Microsoft.Win32

''' <summary>
''' Reads the install details of one known product through late-bound COM. When the product
''' value is unknown or the installer object can't be created, every field keeps its default
''' (Nothing, False, 0).
''' </summary>
Public Class WindowsInstallerInfo

#Region " Constants "

    ' See WindowState: http://msdn.microsoft.com/library/default.asp?url=/library/en-us/msi/setup/productstate.asp
    Private Const msiInstallStateNotUsed As Integer = -7
    Private Const msiInstallStateBadConfig As Integer = -6
    Private Const msiInstallStateIncomplete As Integer = -5
    Private Const msiInstallStateSourceAbsent As Integer = -4
    Private Const msiInstallStateInvalidArg As Integer = -2
    Private Const msiInstallStateUnknown As Integer = -1
    Private Const msiInstallStateBroken As Integer = 0
    Private Const msiInstallStateAdvertised As Integer = 1
    Private Const msiInstallStateRemoved As Integer = 1
    Private Const msiInstallStateAbsent As Integer = 2
    Private Const msiInstallStateLocal As Integer = 3
    Private Const msiInstallStateSource As Integer = 4
    Private Const msiInstallStateDefault As Integer = 5

    ' ProductID (GUID code) for each product.
    Private Const cProductID_CommonFiles As String = "{735DE8F4-AB0D-11D6-A282-0050DA8379D9}"
    Private Const cProductID_Privelin As String = "{DBDFBF95-75FC-11D7-A330-0050DA8379D9}"
    Private Const cProductID_Breeze As String = "{A5DEC850-6F1E-461A-9FEA-660C3638B638}"

#End Region

#Region " Properties "

    Public Enum ProductEnum
        CommonFiles = 1
        Privelin = 2
        Breeze = 3
    End Enum

    ' See constants msiInstallStateXxx
    Public Enum InstallStateEnum
        BadConfig = -6
        InvalidArg = -2
        Unknown = -1
        Advertised = 1
        Absent = 2
        [Default] = 5
    End Enum

    Public ReadOnly ProductID As String

#End Region

#Region " Properties Set From Product Installer "

    Public ReadOnly IsInstalled As Boolean
    Public ReadOnly InstalledProductName As String
    Public ReadOnly InstallDate As String
    Public ReadOnly InstallLocation As String
    Public ReadOnly VersionString As String
    Public ReadOnly ProductState As InstallStateEnum
    Public ReadOnly Publisher As String
    Public ReadOnly HelpLink As String
    Public ReadOnly HelpTelephone As String

#End Region

#Region " Constructor "

    Public Sub New(ByVal product As ProductEnum)
        ' This routine calls the COM Installer.

        Dim wi As Object = Nothing ' WindowsInstaller.Installer
        Dim productIDstring As String = Nothing
        Dim installDateString As String
        Dim installDateInt As Integer ' YYYYMMDD

        Select Case product
            Case ProductEnum.CommonFiles
                productIDstring = cProductID_CommonFiles
            Case ProductEnum.Privelin
                productIDstring = cProductID_Privelin
            Case ProductEnum.Breeze
                productIDstring = cProductID_Breeze
            Case Else
                ' An unknown product exits before ProductID is set, so ProductID stays
                ' Nothing.
                Exit Sub
        End Select

        '----------------
        '// Instantiate windows installer object (if you don't want to do it the slow way 
        '//  then you'll need to interface this thing yourself)

        ' WindowsInstaller is a gosh darn typed library.
        ' Without a typed reference this requires looking up the information
        ' at runtime (BAD);however with this approach you don't have to worry
        ' about dependencies and certain typed library references

        Try
            ' The late-bound calls on wi compile only because this file does not set Option
            ' Strict On.
            wi = CreateObject("WindowsInstaller.Installer")

        Catch ex As Exception
            wi = Nothing
            MessageRaising.RaiseMessage( _
                MessageCategoryEnum.InvalidConditions, _
                "WELTAREL-0000", _
                "Can't create COM object WindowsInstaller.Installer.", _
                ex.Message)
            Exit Sub
        End Try

        ' ProductID must be assigned before the Get calls below, which pass it to the
        ' installer.
        ProductID = productIDstring

        ProductState = CType(GetProductState(wi), InstallStateEnum)
        ' States 5 (Default) and 2 (Absent) count as installed. State 1 and the negative
        ' states do not.
        IsInstalled = (ProductState = InstallStateEnum.Default OrElse ProductState = InstallStateEnum.Absent)

        InstalledProductName = GetProductInfo(wi, "InstalledProductName")
        InstallLocation = GetProductInfo(wi, "InstallLocation")
        VersionString = GetProductInfo(wi, "VersionString")
        Publisher = GetProductInfo(wi, "Publisher")
        HelpLink = GetProductInfo(wi, "HelpLink")
        HelpTelephone = GetProductInfo(wi, "HelpTelephone")

        ' "Convert" INSTALLDATE string (YYYYMMDD) to date string (YYYY-MM-DD)
        installDateString = GetProductInfo(wi, "InstallDate")
        ' An empty or non-numeric value leaves InstallDate as Nothing.
        If IsNumeric(installDateString) Then
            installDateInt = CType(installDateString, Int32)
            ' The custom format inserts dashes between digit groups. An 8-digit value such as
            ' 12345678 becomes "1234-56-78".
            InstallDate = installDateInt.ToString("0000-00-00")
        End If

        wi = Nothing

    End Sub

    Private Function GetProductInfo(ByVal wi As Object, ByVal key As String) As String
        ' Get Installer.ProductInfo(ProductID,key).
        ' 
        ' Object Variant or the string containing the value associated with product and the key.
        ' The value is a zero-length string if the product is not installed 
        ' or the specified property is not known.
        '
        ' If there's an error, raise an error and return "".

        Try
            ' A failure here is reported through MessageRaising, and "" is returned instead of
            ' throwing.
            Return CType(wi.ProductInfo(ProductID, key), String)

        Catch ex As Exception
            MessageRaising.RaiseMessage( _
                MessageCategoryEnum.InvalidConditions, _
                "WELTAREL-0000", _
                String.Format("Can't read Installer.ProductInfo(""{0}"",""{1}"").", ProductID, key), _
                ex.Message)

            Return ""
        End Try

    End Function

    Private Function GetProductState(ByVal wi As Object) As Integer
        ' Get Installer.ProductState(ProductID).
        ' 
        ' Returns one of the constants msiInstallStateXxx.
        '
        ' If there's an error, raise an error and return msiInstallStateUnknown.

        Try
            Return CType(wi.ProductState(ProductID), Integer)

        Catch ex As Exception
            MessageRaising.RaiseMessage( _
                MessageCategoryEnum.InvalidConditions, _
                "WELTAREL-0000", _
                String.Format("Can't read Installer.ProductState(""{0}"").", ProductID), _
                ex.Message)

            Return msiInstallStateUnknown
        End Try

    End Function

#End Region

End Class
