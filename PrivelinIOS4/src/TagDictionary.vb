' Holds tags keyed by upper-cased tag name and builds PLCTag objects that refer back to the device
' dictionary given to the constructor. Tags come from explicit arguments, from CTag XML elements,
' or by copying each tag of one device whose name starts with a prefix onto another device under a
' new prefix. The XML readers collect fields into locals, report read and parse failures as
' warnings, and create tags only after reaching the element's end tag. Duplication needs devices
' and source tags loaded first, since it checks both device names and copies only tags already
' present.
Imports System.Xml
Imports System.XMl.XmlNodeType

Imports Breeze.General.StringRoutines
Imports Breeze.General.MessageRaising
Imports Breeze.General.MessageCategoryEnum

'------------------------------------------------------------------------------      
' Class Name:	TagDictionary
' Description: Addresses of tags are case sensitive. Tag names are case insensitive.
'------------------------------------------------------------------------------
Public Class TagDictionary
    Inherits DictionaryBase


#Region "Constructors and Destructors"

    Friend Sub New(ByVal devices As DeviceDictionary)
        MyBase.New()
        If (devices Is Nothing) Then Throw New ArgumentNullException("devices", "IOS4-0045")
        mDevices = devices
    End Sub

#End Region


#Region "Constants and Structures"

    ''' <summary>
    ''' End tag names at which the two XML readers stop.
    ''' </summary>
    Friend Const cXMLElementName_CTag As String = "CTag"
    Friend Const cXMLElementName_CDeviceTagDuplication As String = "CDeviceTagDuplication"

#End Region


#Region "Fields"

    ''' <summary>
    ''' Passed into every PLCTag built here, and used to check that the devices named for
    ''' duplication exist.
    ''' </summary>
    Private mDevices As DeviceDictionary

#End Region


#Region "Public Properties"

#End Region


#Region "Public Methods"

    ''' <summary>
    ''' Yields the ITag values instead of key/value entries, so For Each over the dictionary gives
    ''' tags directly.
    ''' </summary>
    Public Function GetEnumerator() As IEnumerator
        Return Me.Dictionary.Values.GetEnumerator()
    End Function


    ''' <summary>
    ''' Keys are upper-cased, so "Temp" and "TEMP" collide, and the Hashtable Add throws
    ''' ArgumentException.
    ''' </summary>
    Friend Function Add(ByVal tag As ITag) As ITag
        Me.Dictionary.Add(tag.Name.ToUpper(), tag)
        Return tag
    End Function

    Public Function Add( _
     ByVal newName As String, _
     ByVal newDeviceName As String, _
     ByVal newAddress As String, _
     ByVal newRawDataType As IOS4DataTypeIDEnum, _
     Optional ByVal newResultDecimals As Integer = -1, _
     Optional ByVal newAttribute As String = Nothing) As ITag
        ' Tags created this way get zero for all four scaling limits; the XML path supplies real
        ' values.
        Dim pt As New PLCTag(mDevices, newName, newDeviceName, newAddress, newRawDataType, newResultDecimals, _
         newAttribute, 0, 0, 0, 0)
        Return Add(pt)
    End Function


    Public Function Contains(ByVal tagname As String) As Boolean
        If tagname Is Nothing Then Return False
        Return Me.Dictionary.Contains(tagname.ToUpper())
    End Function

    ''' <summary>
    ''' A Nothing name fails in ToUpper; Contains is the check that tolerates Nothing.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal tagname As String) As ITag
        Get
            ' will throw if value doesn't exist
            Return CType(Me.Dictionary(tagname.ToUpper()), ITag)
        End Get
    End Property


    Friend Sub Remove(ByVal tagname As String)
        Me.Dictionary.Remove(tagname.ToUpper())
    End Sub


    Friend Sub Add(ByVal reader As XmlTextReader)
        'Purpose:   Creates a tag from the XML node referenced by the given reader.
        'Assume:	reader = { , ,..., NodeType: Element, LocalName "CTag"} 
        Dim iRawType As IOS4DataTypeIDEnum
        ' These stay zero when their elements are missing or non-numeric. A numeric value too
        ' large for Single overflows into the Catch and drops the tag.
        Dim sngRawMin, sngRawMax, sngResultMin, sngResultMax As Single
        Dim strName As String = ""
        Dim strDevice As String = ""
        Dim strAddress As String = ""
        Dim strRawType As String = ""
        ' -1 is kept when ResultDecimals is absent or non-numeric, the same default the public Add
        ' uses.
        Dim iResultDecimals As Integer = -1
        Dim strAttribute As String = ""
        Dim strText As String

        ' read config into temporary variables
        Try
            While reader.Read
                Select Case reader.NodeType
                    Case XmlNodeType.Element
                        Select Case reader.LocalName
                            Case "Name" : strName = reader.ReadString()
                            Case "Device" : strDevice = reader.ReadString()
                            Case "Address" : strAddress = reader.ReadString()
                            Case "RawType" : strRawType = reader.ReadString()
                            Case "RawMin"
                                strText = reader.ReadString()
                                If IsNumeric(strText) Then sngRawMin = CSng(strText)
                            Case "RawMax"
                                strText = reader.ReadString()
                                If IsNumeric(strText) Then sngRawMax = CSng(strText)
                            Case "ResultMin"
                                strText = reader.ReadString()
                                If IsNumeric(strText) Then sngResultMin = CSng(strText)
                            Case "ResultMax"
                                strText = reader.ReadString()
                                If IsNumeric(strText) Then sngResultMax = CSng(strText)
                            Case "ResultDecimals"
                                strText = reader.ReadString()
                                If IsNumeric(strText) Then iResultDecimals = CInt(strText)
                            Case "Attribute" : strAttribute = reader.ReadString()
                            ' Other elements are not skipped as a whole, so the loop walks into
                            ' their children, and a nested element named like one of the fields
                            ' above is still read.
                            Case Else ' ignore any other elements
                        End Select
                    Case XmlNodeType.EndElement
                        ' Any CTag end tag ends the read and leaves the reader on it for the
                        ' caller.
                        If reader.LocalName() = cXMLElementName_CTag Then Exit While
                    Case Else ' ignore any other node types
                End Select
            End While
        Catch ex As Exception
            RaiseMessage(IOS4Warning, "IOS4-0051", ex.Message)
            strName = Nothing
        End Try

        ' if there were no errors, create the tag
        If (Not IsStringNZ(strName)) AndAlso (Not Contains(strName)) Then
            Try
                ' The parse ignores case and also accepts a numeric string. An empty or unknown
                ' type throws, is reported, and leaves iRawType at its default of zero.
                iRawType = CType([Enum].Parse(GetType(IOS4DataTypeIDEnum), strRawType, True), IOS4DataTypeIDEnum)
            Catch ex As Exception
                RaiseMessage(IOS4Warning, "IOS4-0052", "Raw data type is unknown.", _
                 New String() {"Tagname=" + strName, "RawDataType=" + strRawType, "Exception=" + ex.Message})
                strName = Nothing
            End Try
            ' Zero here covers both a failed parse and a parsed value of zero; in either case no
            ' tag is created.
            If iRawType <> 0 Then
                Try
                    Dim pt As New PLCTag(mDevices, strName, strDevice, strAddress, iRawType, iResultDecimals, strAttribute, _
                     sngResultMin, sngResultMax, sngRawMin, sngRawMax)
                    Add(pt)
                Catch ex As Exception
                    ' Failures from PLCTag or from Add, such as a repeated name, are reported with
                    ' the tag name, and loading carries on.
                    RaiseMessage(IOS4Warning, "IOS4-0053", ex.Message, New String() {"Tagname=" + strName})
                End Try
            End If
        End If
    End Sub


    Public Sub DuplicateTags(ByVal sourceDeviceName As String, ByVal sourceTagPrefix As String, _
     ByVal targetDeviceName As String, ByVal targetTagPrefix As String)
        Dim sourceTagname, targetTagname As String

        ' testing for the existence of the device also tests for a null argument
        If Not mDevices.Contains(sourceDeviceName) Then
            RaiseMessage(IOS4Warning, "IOS4-0059", "Can't duplicate tags; device is not defined.", _
             New String() {"SourceDevice=" & sourceDeviceName})
            Exit Sub
        End If
        If Not mDevices.Contains(targetDeviceName) Then
            RaiseMessage(IOS4Warning, "IOS4-0060", "Can't duplicate tags; device is not defined.", _
             New String() {"TargetDevice=" & targetDeviceName})
            Exit Sub
        End If

        ' find all the tags to duplicate
        Dim tagsToDup As New Collection
        Dim st As ITag
        ' New tags are gathered first and added after the loop, because adding to the Hashtable
        ' while enumerating its Values would invalidate the enumerator.
        For Each st In Dictionary.Values
            ' Device names compare case-insensitively, but StartsWith is case-sensitive, so the
            ' prefix "L1_" does not match "l1_Speed".
            If String.Compare(st.DeviceName, sourceDeviceName, True) = 0 Then
                If st.Name.StartsWith(sourceTagPrefix) Then
                    sourceTagname = st.Name
                    ' Swaps the prefixes: with "L1_" and "L2_", "L1_Speed" becomes "L2_Speed".
                    ' Every other property is copied from the source tag.
                    targetTagname = targetTagPrefix + sourceTagname.Remove(0, sourceTagPrefix.Length)
                    Dim tt As ITag = New PLCTag(mDevices, targetTagname, targetDeviceName, st.Address, st.RawDataType, _
                     st.ResultDecimals, st.Attribute, st.ResultMin, st.ResultMax, st.RawMin, st.RawMax)
                    tagsToDup.Add(tt, , , )
                End If
            End If
        Next
        For Each st In tagsToDup
            ' A target name that already exists makes Add throw, which leaves the earlier copies
            ' in place and skips the summary message.
            Add(st)
        Next

        ' This line is reached only when every copy was added, so the count is the number of new
        ' tags.
        RaiseMessage(IOS4Info, "IOS4-0061", "Duplicated " & CStr(tagsToDup.Count) & " tags from """ & sourceDeviceName & """ to """ & targetDeviceName & """.")
    End Sub

    Friend Sub DuplicateTags(ByVal reader As XmlTextReader)
        'Purpose:   Duplicates tags from the XML node referenced by the given reader.
        'Assume:	reader = { , , ..., NodeType:Element, LocalName:"CDeviceTagDuplication") 
        Dim strSourceDevice As String = ""
        Dim strSourceTagPrefix As String = ""
        Dim strTargetDevice As String = ""
        Dim strTargetTagPrefix As String = ""

        Try
            While reader.Read()
                Select Case reader.NodeType
                    Case XmlNodeType.Element
                        Select Case reader.LocalName
                            Case "SourceDevice" : strSourceDevice = reader.ReadString()
                            Case "SourceTagPrefix" : strSourceTagPrefix = reader.ReadString()
                            Case "TargetDevice" : strTargetDevice = reader.ReadString()
                            Case "TargetTagPrefix" : strTargetTagPrefix = reader.ReadString()
                            Case Else : ' ignore all other tags
                        End Select
                    Case XmlNodeType.EndElement
                        ' Stops on the duplication element's end tag; unknown child elements are
                        ' walked into, as in the CTag reader.
                        If reader.LocalName() = cXMLElementName_CDeviceTagDuplication Then Exit While
                    Case Else ' ignore all other node types
                End Select
            End While
        Catch ex As Exception
            RaiseMessage(IOS4Warning, "IOS4-0062", ex.Message)
            ' Clearing the source device marks the record as failed for the check below.
            strSourceDevice = Nothing ' indicate error
        End Try

        'if the duplication information is available, perform the duplication
        If (Not IsStringNZ(strSourceDevice)) AndAlso (Not IsStringNZ(strSourceTagPrefix)) AndAlso _
           (Not IsStringNZ(strTargetDevice)) AndAlso (Not IsStringNZ(strTargetTagPrefix)) Then _
            DuplicateTags(strSourceDevice, strSourceTagPrefix, strTargetDevice, strTargetTagPrefix)
    End Sub

#End Region

End Class
