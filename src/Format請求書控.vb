''' <summary>
''' Keeps every Format請求書 setting and changes only the Title and Form strings.
''' </summary>
Public Class Format請求書控
	Inherits Format請求書

	Public Overrides ReadOnly Property Title() As String
		Get
			Return "御　請　求　書【控】"
		End Get
	End Property

	Public Overrides ReadOnly Property Form() As String
		Get
			Return "(様式－販売⑧)"
		End Get
	End Property

End Class
