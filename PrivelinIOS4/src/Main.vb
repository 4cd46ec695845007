Imports System.IO
Imports System.Xml

Imports Breeze.General.MessageRaising
Imports Breeze.General.MessageCategoryEnum

'------------------------------------------------------------------------------      
' Class Name:	Configuration.Main
'------------------------------------------------------------------------------
Public Class Main


#Region "Constructors and Destructors"

    Sub New()
        MyBase.new()
        ' Field initializers run before this body, so Queues already exists here. Devices must
        ' be built before Tags, because TagDictionary rejects Nothing.
        Me.Devices = New DeviceDictionary(Me.Queues)
        Me.Tags = New TagDictionary(Me.Devices)
    End Sub

#End Region


#Region "Constants and Structures"

#End Region


#Region "Fields"

    Public ReadOnly Queues As RWRequestQueueDictionary = New RWRequestQueueDictionary()
    Public ReadOnly Devices As DeviceDictionary
    Public ReadOnly Tags As TagDictionary

#End Region


#Region "Public properties"

#End Region


#Region "Public methods"

    Public Sub LoadFromXML(ByVal configFile As String)
        Dim filestrm As FileStream
        Try
            filestrm = File.Open(configFile, FileMode.Open, FileAccess.Read, FileShare.Read)
        Catch ex As Exception
            ' An unreadable file is only reported, and the collections stay empty.
            RaiseMessage(IOS4Warning, "IOS4-0039", "Can't read config file. " & ex.Message, New String() {"FileName=" + configFile})
            filestrm = Nothing
        End Try
        If (Not IsNothing(filestrm)) Then
            ' Each pass reads the whole file with its own reader, so the stream is rewound
            ' between passes. Order matters: duplication copies tags that are already loaded
            ' and checks that both devices exist.
            Try
                Me.LoadDevicesFromXML(filestrm)
                filestrm.Seek(0, SeekOrigin.Begin)
                Me.LoadTagsFromXML(filestrm)
                filestrm.Seek(0, SeekOrigin.Begin)
                Me.LoadDeviceTagDuplicationFromXML(filestrm)
            Finally
                filestrm.Close()
            End Try
        End If
    End Sub

#End Region


#Region "Private methods"

    Private Sub LoadDevicesFromXML(ByVal xmlStream As Stream)
        'Purpose:   Loads the configuration from the given xml stream.
        RaiseMessage(IOS4Info, "IOS4-0048", "Loading devices from IOS4 XML configuration...")
        Dim xmlReader As New XmlTextReader(xmlStream)
        xmlReader.WhitespaceHandling = WhitespaceHandling.None
        ' Stops the reader from resolving external resources that the document references.
        xmlReader.XmlResolver = Nothing
        Try
        xmlReader.MoveToContent() ' move to the root container element before trying to read
        While xmlReader.ReadState = ReadState.Interactive
            ' Only CDevice elements that are direct children of the root are loaded. Any other
            ' element below the root is skipped with all its content, while the root itself is
            ' entered with Read.
            If xmlReader.IsStartElement("CDevice") Then
                Devices.Add(xmlReader)
            Else
                'at the end of its recursion, reader can never be in a start state
                If xmlReader.IsStartElement AndAlso xmlReader.Depth > 0 Then xmlReader.Skip() Else xmlReader.Read()
            End If
        End While
        Catch ex As XmlException
            ' XmlTextReader throws on a parse error (outside a CDevice, CTag or duplication
            ' element, which catch it themselves) and leaves ReadState at Error.
        End Try
        ' After a parse error ReadState is no longer Interactive, so the loop ends and the
        ' rest of the file is not read.
        If xmlReader.ReadState = ReadState.Error Then
            RaiseMessage(IOS4Warning, "IOS4-0054", "Error encountered while reading XML config file.", New String() {"LineNumber=" & CStr(xmlReader.LineNumber)})
        End If
    End Sub

    Private Sub LoadTagsFromXML(ByVal xmlStream As Stream)
        RaiseMessage(IOS4Info, "IOS4-0055", "Loading tags from IOS4 XML configuration...")
        Dim xmlReader As New XmlTextReader(xmlStream)
        xmlReader.WhitespaceHandling = WhitespaceHandling.None
        xmlReader.XmlResolver = Nothing
        Try
        xmlReader.MoveToContent() ' move to the root container element before trying to read
        While xmlReader.ReadState = ReadState.Interactive
            ' Same walk as the device pass, so CTag must also be a direct child of the root.
            If xmlReader.IsStartElement("CTag") Then
                Tags.Add(xmlReader)
            Else
                'at the end of its recursion, reader can never be in a start state
                If xmlReader.IsStartElement AndAlso xmlReader.Depth > 0 Then xmlReader.Skip() Else xmlReader.Read()
            End If
        End While
        Catch ex As XmlException
        End Try
        If xmlReader.ReadState = ReadState.Error Then
            RaiseMessage(IOS4Warning, "IOS4-0056", "Error encountered while reading XML config file.", New String() {"LineNumber=" & CStr(xmlReader.LineNumber)})
        End If
    End Sub

    Private Sub LoadDeviceTagDuplicationFromXML(ByVal xmlStream As Stream)
        RaiseMessage(IOS4Info, "IOS4-0057", "Loading tag duplication from IOS4 XML configuration...")
        Dim xmlReader As New XmlTextReader(xmlStream)
        xmlReader.WhitespaceHandling = WhitespaceHandling.None
        xmlReader.XmlResolver = Nothing
        Try
        xmlReader.MoveToContent() ' move to the root container element before trying to read
        While xmlReader.ReadState = ReadState.Interactive
            ' CDeviceTagDuplication must also be a direct child of the root to be found.
            If xmlReader.IsStartElement("CDeviceTagDuplication") Then
                Tags.DuplicateTags(xmlReader)
            Else
                'at the end of its recursion, reader can never be in a start state
                If xmlReader.IsStartElement AndAlso xmlReader.Depth > 0 Then xmlReader.Skip() Else xmlReader.Read()
            End If
        End While
        Catch ex As XmlException
        End Try
        If xmlReader.ReadState = ReadState.Error Then
            RaiseMessage(IOS4Warning, "IOS4-0058", "Error encountered while reading XML config file.", _
             New String() {"LineNumber=" & CStr(xmlReader.LineNumber)})
        End If
    End Sub

#End Region

End Class
