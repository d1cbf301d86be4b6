''' <summary>
''' Returns constant report settings through ReportFormat overrides, so each getter returns the same
''' literal on every call. Dear is three sentences separated by Environment.NewLine, HeadHacyuDate
''' is an empty string, and HasStampHead and HasSignature are False. Apart from Title and Form, the
''' overridden values equal those of Format受注承認書.
''' </summary>
Public Class Format受注確認書
	Inherits ReportFormat

	Public Overrides ReadOnly Property Title() As String
		Get
			Return "受　注　御　確　認　書"
		End Get
	End Property

	Public Overrides ReadOnly Property Dear() As String
		Get
			Return "いつも格別のご愛顧を賜りまして誠に有難うございます。" & System.Environment.NewLine & "御社よりの発注に関しまして、本書をもって確認致します。" & System.Environment.NewLine & "下記確認頂ければ、連絡は不要でございます。"
		End Get
	End Property

	Public Overrides ReadOnly Property HeadTotalAmount() As String
		Get
			Return "御発注金額"
		End Get
	End Property

	Public Overrides ReadOnly Property HeadHacyuDate() As String
		Get
			Return ""
		End Get
	End Property

	Public Overrides ReadOnly Property HasStampHead() As Boolean
		Get
			Return False
		End Get
	End Property
	Public Overrides ReadOnly Property Form() As String
		Get
			Return "(様式－販売①)"
		End Get
	End Property
	Public Overrides ReadOnly Property HasSignature() As Boolean
		Get
			Return False
		End Get
	End Property

End Class
