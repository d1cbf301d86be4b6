''' <summary>
''' Reuses every Format請求書 setting, including HasBank True, and overrides only Title and Form.
''' </summary>
Public Class Format請求明細書
	Inherits Format請求書

	Public Overrides ReadOnly Property Title() As String
		Get
			Return "御　請　求　明　細　書"
		End Get
	End Property

	Public Overrides ReadOnly Property Form() As String
		Get
			Return "(様式－販売⑨)"
		End Get
	End Property
End Class
