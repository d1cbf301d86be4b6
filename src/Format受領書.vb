''' <summary>
''' Configures a report through more ReportFormat overrides than any other format in this group.
''' HasStamp, HasStampHead, HasComment1, HasComment4 and HasComment5 return False, and
''' HeadHacyuDate, HeadSubTotal, HeadTax, HeadTotal, HeadUrkin and HeadUrkei return empty strings.
''' Title, a two-line Dear joined by Environment.NewLine, and a Form label are literals.
''' HasSignature and HeadTotalAmount are not overridden, so they keep whatever ReportFormat returns.
''' Its Dear text is identical to that of Format納品書.
''' </summary>
Public Class Format受領書
	Inherits ReportFormat

	Public Overrides ReadOnly Property Title() As String
		Get
			Return "受　領　書"
		End Get
	End Property

	Public Overrides ReadOnly Property Dear() As String
		Get
			Return "いつも格別のご愛顧を賜りまして誠に有難うございます。" & System.Environment.NewLine & "下記の通り納品致しました。"
		End Get
	End Property

	Public Overrides ReadOnly Property HasStamp() As Boolean
		Get
			Return False
		End Get
	End Property
	Public Overrides ReadOnly Property HasStampHead() As Boolean
		Get
			Return False
		End Get
	End Property

	Public Overrides ReadOnly Property HeadHacyuDate() As String
		Get
			Return ""
		End Get
	End Property

	Public Overrides ReadOnly Property HasComment1() As Boolean
		Get
			Return False
		End Get
	End Property


	Public Overrides ReadOnly Property HasComment4() As Boolean
		Get
			Return False
		End Get
	End Property

	Public Overrides ReadOnly Property HasComment5() As Boolean
		Get
			Return False
		End Get
	End Property

	Public Overrides ReadOnly Property HeadSubTotal() As String
		Get
			Return String.Empty
		End Get
	End Property

	Public Overrides ReadOnly Property HeadTax() As String
		Get
			Return String.Empty
		End Get
	End Property

	Public Overrides ReadOnly Property HeadTotal() As String
		Get
			Return String.Empty
		End Get
	End Property

	Public Overrides ReadOnly Property Form() As String
		Get
			Return "(様式－販売⑥)"
		End Get
	End Property

	Public Overrides ReadOnly Property HeadUrkin() As String
		Get
			Return String.Empty
		End Get
	End Property

	Public Overrides ReadOnly Property HeadUrkei() As String
		Get
			Return String.Empty
		End Get
	End Property
End Class
