''' <summary>
''' Sets fixed report values by overriding ReportFormat: a Title, a two-line Dear joined with
''' Environment.NewLine, a Form label, an empty HeadHacyuDate, and False for HasStamp, HasStampHead,
''' HasComment1, HasComment4, HasComment5 and HasSignature. HeadSubTotal, HeadTax, HeadTotal,
''' HeadUrkin and HeadUrkei are not overridden and keep the base values. Format納品書控 inherits all of
''' these settings.
''' </summary>
Public Class Format納品書
	Inherits ReportFormat

	Public Overrides ReadOnly Property Title() As String
		Get
			Return "納　品　書"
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

	Public Overrides ReadOnly Property Form() As String
		Get
			Return "(様式－販売④)"
		End Get
	End Property

	Public Overrides ReadOnly Property HasSignature() As Boolean
		Get
			Return False
		End Get
	End Property
End Class
