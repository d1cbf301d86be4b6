''' <summary>
''' Derives from Format出荷指示書 and replaces only Title and Form, inheriting every other setting
''' unchanged.
''' </summary>
Public Class Format出荷指示書控
	Inherits Format出荷指示書

	Public Overrides ReadOnly Property Title() As String
		Get
			Return "出　荷　指　示　書　【営業控】"
		End Get
	End Property

	Public Overrides ReadOnly Property Form() As String
		Get
			Return "(様式－販売③)"
		End Get
	End Property

End Class
