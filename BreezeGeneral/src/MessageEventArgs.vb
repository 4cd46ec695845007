' Carries one raised message: its category, source location, basic text and detail text, all
' read-only fields set by the constructors. Text and TextAndCategory build display strings from
' these fields. Each appends the location in square brackets and the detail in braces only when
' that part is non-empty. ToString returns the category-prefixed form.
Option Explicit On
Option Strict On

Public Class MessageEventArgs
	Inherits System.EventArgs

	Public ReadOnly Category As MessageCategoryEnum
	Public ReadOnly SourceLocation As String
	Public ReadOnly BasicText As String
	Public ReadOnly DetailText As String

	Public Sub New(ByVal category As MessageCategoryEnum, ByVal sourceLocation As String, ByVal basicText As String, ByVal detailText As String)
		Me.Category = category
		Me.SourceLocation = sourceLocation
		Me.BasicText = basicText
		Me.DetailText = detailText
	End Sub

	''' <summary>
	''' Detail defaults to an empty string, so the formatted text has no braces.
	''' </summary>
	Public Sub New(ByVal category As MessageCategoryEnum, ByVal sourceLocation As String, ByVal basicText As String)
		Me.New(category, sourceLocation, basicText, "")
	End Sub

	Public ReadOnly Property CategoryIsError() As Boolean
		Get
			' Tests the Error bit with And, so a category that combines Error with other bits
			' still counts as an error.
			Return ((Me.Category And MessageCategoryEnum.Error) <> CType(0, MessageCategoryEnum))
		End Get
	End Property

	''' <summary>
	''' Return string composed of SourceLocation, BasicText, and DetailText.
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Public ReadOnly Property Text() As String
		Get
			Dim summary As New System.Text.StringBuilder
			summary.Append(Me.BasicText)
			' Nothing and empty both skip the bracketed part; the basic text always comes first,
			' before the location and the detail.
			If Me.SourceLocation Is Nothing = False AndAlso Me.SourceLocation.Length > 0 Then
				summary.Append(" [")
				summary.Append(Me.SourceLocation)
				summary.Append("]")
			End If

			If Me.DetailText Is Nothing = False AndAlso Me.DetailText.Length > 0 Then
				summary.Append(" {")
				summary.Append(Me.DetailText)
				summary.Append("}")
			End If

			Return summary.ToString
		End Get
	End Property

	''' <summary>
	''' Return string including Category and Text (SourceLocation, BasicText, and DetailText).
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Public ReadOnly Property TextAndCategory() As String
		Get
			Dim summary As New System.Text.StringBuilder
			summary.Append("<")
			' With category Error, basic text "Can't open", location "X-1" and detail "a; b", the
			' result is "<Error> Can't open [X-1] {a; b}".
			summary.Append(System.Enum.Format(GetType(MessageCategoryEnum), Me.Category, "g"))
			summary.Append("> ")
			summary.Append(Me.BasicText)
			If Me.SourceLocation Is Nothing = False AndAlso Me.SourceLocation.Length > 0 Then
				summary.Append(" [")
				summary.Append(Me.SourceLocation)
				summary.Append("]")
			End If

			If Me.DetailText Is Nothing = False AndAlso Me.DetailText.Length > 0 Then
				summary.Append(" {")
				summary.Append(Me.DetailText)
				summary.Append("}")
			End If

			Return summary.ToString
		End Get
	End Property

	Public Overrides Function ToString() As String
		Return Me.TextAndCategory
	End Function

End Class
