''' <summary>
''' Inherits from Format請求明細書, so Format請求書 settings carry through; only Title and Form change.
''' </summary>
Public Class Format請求明細書控
	Inherits Format請求明細書

	Public Overrides ReadOnly Property Title() As String
		Get
			Return "御　請　求　明　細　書【控】"
		End Get
	End Property

	Public Overrides ReadOnly Property Form() As String
		Get
			Return "(様式－販売⑩)"
		End Get
	End Property
End Class
