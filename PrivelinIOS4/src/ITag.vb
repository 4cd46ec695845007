Imports System.ComponentModel
''' <summary>
''' Describes a tag to its users: where its data lives on a device, the ranges and decimals that
''' shape it, its value as formatted text and as raw text, and separate read and write requests,
''' each with a pending flag, an error flag and a completion event.
''' </summary>
Public Interface ITag
  '
  '-Tag business information
  ReadOnly Property Name() As String
  ReadOnly Property DeviceName() As String
  ReadOnly Property Address() As String
  ReadOnly Property RawDataType() As IOS4DataTypeIDEnum
  ReadOnly Property RawMin() As Single
  ReadOnly Property RawMax() As Single
  ReadOnly Property ResultMin() As Single
  ReadOnly Property ResultMax() As Single
  ReadOnly Property ResultDecimals() As Integer
  ReadOnly Property Attribute() As String
  '
  '-Formatted value
  ReadOnly Property Value() As String
  ReadOnly Property RawValue() As String
  '
  '- State-engine
  ' - Reading
  Sub Read(Optional ByVal priority As RWRequest.RWRequestPriorityEnum = RWRequest.RWRequestPriorityEnum.Unscheduled)
  ''' <summary>
  ''' Reads default to Unscheduled priority, so RWRequestQueue serves them in turn with HMI and
  ''' Scheduled requests.
  ''' </summary>
  ReadOnly Property IsReadPending() As Boolean
  ReadOnly Property HasReadError() As Boolean
  Event ReadComplete(ByVal sender As Object, ByVal e As System.EventArgs)
  ' - Writing
  Sub Write(ByVal value As String, Optional ByVal priority As RWRequest.RWRequestPriorityEnum = RWRequest.RWRequestPriorityEnum.TimeSensitive)
  ''' <summary>
  ''' Same default priority as Write; RawValue is the unformatted counterpart of Value.
  ''' </summary>
  Sub WriteRaw(ByVal value As String, Optional ByVal priority As RWRequest.RWRequestPriorityEnum = RWRequest.RWRequestPriorityEnum.TimeSensitive)
  ''' <summary>
  ''' Writes default to TimeSensitive, so RWRequestQueue sends them before any Unscheduled, HMI or
  ''' Scheduled request still waiting.
  ''' </summary>
  ReadOnly Property IsWritePending() As Boolean
  ReadOnly Property HasWriteError() As Boolean
  Event WriteComplete(ByVal sender As Object, ByVal e As System.EventArgs)
  '
End Interface
