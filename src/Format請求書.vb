''' <summary>
''' Overrides ReportFormat with literal values: a Title, a two-line Dear joined by
''' Environment.NewLine, a HeadTotalAmount caption, a Form label, False for HasStampHead and
''' HasSignature, and True for HasBank. HasBank is the only Boolean override in this group that
''' returns True. Three classes inherit these settings, directly or through Format請求明細書.
''' </summary>
Public Class Format請求書
	Inherits ReportFormat

	Public Overrides ReadOnly Property Title() As String
		Get
			Return "御　請　求　書"
		End Get
	End Property

	Public Overrides ReadOnly Property Dear() As String
		Get
			Return "いつも格別のご愛顧を賜りまして誠に有難うございます。" & System.Environment.NewLine & "商品代金につきまして、下記の通り御請求申し上げます。"
		End Get
	End Property

	Public Overrides ReadOnly Property HeadTotalAmount() As String
		Get
			Return "御請求金額"
		End Get
	End Property

	Public Overrides ReadOnly Property HasStampHead() As Boolean
		Get
			Return False
		End Get
	End Property

	Public Overrides ReadOnly Property Form() As String
		Get
			Return "(様式－販売⑦)"
		End Get
	End Property

	Public Overrides ReadOnly Property HasSignature() As Boolean
		Get
			Return False
		End Get
	End Property

	Public Overrides ReadOnly Property HasBank() As Boolean
		Get
			Return True
		End Get
	End Property
End Class
