''' <summary>
''' Inherits every Format納品書 setting and replaces only the Title and Form strings.
''' </summary>
Public Class Format納品書控
	Inherits Format納品書

	Public Overrides ReadOnly Property Title() As String
		Get
			Return "納　品　書【控】"
		End Get
	End Property

	Public Overrides ReadOnly Property Form() As String
		Get
			Return "(様式－販売⑤)"
		End Get
	End Property

End Class
