''' <summary>
''' Supplies fixed report settings by overriding ReportFormat: a Title, a HeadTotalAmount caption, a
''' Form label, an empty HeadHacyuDate, and False for HasLogo and HasSignature. Format出荷指示書控
''' inherits these and keeps every one except Title and Form.
''' </summary>
Public Class Format出荷指示書
	Inherits ReportFormat

	Public Overrides ReadOnly Property Title() As String
		Get
			Return "出　荷　指　示　書　【入力用】"
		End Get
	End Property

	Public Overrides ReadOnly Property HeadTotalAmount() As String
		Get
			Return "発注金額"
		End Get
	End Property

	Public Overrides ReadOnly Property HasLogo() As Boolean
		Get
			Return False
		End Get
	End Property

	Public Overrides ReadOnly Property HeadHacyuDate() As String
		Get
			Return String.Empty
		End Get
	End Property


	Public Overrides ReadOnly Property Form() As String
		Get
			Return "(様式－販売②)"
		End Get
	End Property

	Public Overrides ReadOnly Property HasSignature() As Boolean
		Get
			Return False
		End Get
	End Property
End Class
