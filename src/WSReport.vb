' Fills the header of a report built on the ActiveReports section-report model. Callers set
' ReportForm, the six comment captions, PrintDate and BankFileName before the report runs.
' DataInitialize copies those values into unbound fields and shows or hides header controls from
' the format's flags and captions. Comment rows are restacked so hidden rows leave no gaps.
' GroupHeader1_Format later adds an honorific to whichever name box is filled.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class WSReport

#Region "DataFields"
	''' <summary>
	''' Must be set before the report runs, because DataInitialize reads it without a null check.
	''' </summary>
	Private _ReportForm As IReportFormat
	Private _HeadComment1 As String
	Private _HeadComment2 As String
	Private _HeadComment3 As String
	Private _HeadComment4 As String
	Private _HeadComment5 As String
	Private _HeadComment6 As String
	''' <summary>
	''' Read as an eight-digit number and split into year, month and day digits; zero or less means
	''' today's date is used.
	''' </summary>
	Private _PrintDate As Integer
	Private _BankFileName As String

#End Region

#Region "Properties"
    Public Property ReportForm() As IReportFormat
        Get
            Return _ReportForm
        End Get
        Set(ByVal value As IReportFormat)
            _ReportForm = value
        End Set
    End Property

    Public Property HeadComment1() As String
        Get
            Return _HeadComment1
        End Get
        Set(ByVal value As String)
            _HeadComment1 = value
        End Set
    End Property

    Public Property HeadComment2() As String
        Get
            Return _HeadComment2
        End Get
        Set(ByVal value As String)
            _HeadComment2 = value
        End Set
    End Property

    Public Property HeadComment3() As String
        Get
            Return _HeadComment3
        End Get
        Set(ByVal value As String)
            _HeadComment3 = value
        End Set
    End Property

    Public Property HeadComment4() As String
        Get
            Return _HeadComment4
        End Get
        Set(ByVal value As String)
            _HeadComment4 = value
        End Set
    End Property

    Public Property HeadComment5() As String
        Get
            Return _HeadComment5
        End Get
        Set(ByVal value As String)
            _HeadComment5 = value
        End Set
    End Property

    Public Property HeadComment6() As String
        Get
            Return _HeadComment6
        End Get
        Set(ByVal value As String)
            _HeadComment6 = value
        End Set
    End Property

    Public Property PrintDate() As Integer
        Get
            Return _PrintDate
        End Get
        Set(ByVal value As Integer)
            _PrintDate = value
        End Set
    End Property

    Public Property BankFileName() As String
        Get
            Return _BankFileName
        End Get
        Set(ByVal value As String)
            _BankFileName = value
        End Set
    End Property
#End Region

	''' <summary>
	''' Registers every unbound field and then assigns its value once. Fields must exist before
	''' Fields(name).Value can be set.
	''' </summary>
	Private Sub WSReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
		Me.Fields.Add("TITLE")
		Me.Fields.Add("DATE")
		Me.Fields.Add("DEAR")
		Me.Fields.Add("HEAD_TOTAL_AMOUNT")
		Me.Fields.Add("FORM")
		Me.Fields.Add("HEAD_HACYU_DATE")
		Me.Fields.Add("HEAD_COMMENT1")
		Me.Fields.Add("HEAD_COMMENT2")
		Me.Fields.Add("HEAD_COMMENT3")
		Me.Fields.Add("HEAD_COMMENT4")
		Me.Fields.Add("HEAD_COMMENT5")
		Me.Fields.Add("HEAD_COMMENT6")
		Me.Fields.Add("HEAD_SYOHN")
		Me.Fields.Add("HEAD_HINBAN")
		Me.Fields.Add("HEAD_KOSU")
		Me.Fields.Add("HEAD_URKIN")
		Me.Fields.Add("HEAD_URKEI")
		Me.Fields.Add("HEAD_MEMO")
		Me.Fields.Add("HEAD_SUBTOTAL")
		Me.Fields.Add("HEAD_TAX")
		Me.Fields.Add("HEAD_TOTAL")

		Fields("TITLE").Value = Me.ReportForm.Title
		' The custom numeric format fills eight zero placeholders from the right, so 12345678
		' becomes "1234年 56月 78日". A shorter value is padded with zeros, so 305 becomes "0000年 03月
		' 05日".
		If PrintDate > 0 Then
			Fields("DATE").Value = PrintDate.ToString("0000年 00月 00日")
		Else
			Fields("DATE").Value = Today.ToString("yyyy年 MM月 dd日")
		End If
		Fields("DEAR").Value = Me.ReportForm.Dear
		Fields("HEAD_TOTAL_AMOUNT").Value = Me.ReportForm.HeadTotalAmount
		Fields("FORM").Value = Me.ReportForm.Form
		' The colon is appended even when the caption is empty or Nothing, which gives a lone ":".
		' Whether the row shows depends on the Has flags, not on this text.
		Fields("HEAD_HACYU_DATE").Value = Me.ReportForm.HeadHacyuDate + ":"
		Fields("HEAD_COMMENT1").Value = HeadComment1 + ":"
		Fields("HEAD_COMMENT2").Value = HeadComment2 + ":"
		Fields("HEAD_COMMENT3").Value = HeadComment3 + ":"
		Fields("HEAD_COMMENT4").Value = HeadComment4 + ":"
		Fields("HEAD_COMMENT5").Value = HeadComment5 + ":"
		Fields("HEAD_COMMENT6").Value = HeadComment6 + ":"
		Fields("HEAD_SYOHN").Value = ReportForm.HeadSyohn
		Fields("HEAD_HINBAN").Value = ReportForm.HeadHinban
		Fields("HEAD_KOSU").Value = ReportForm.HeadKosu
		Fields("HEAD_URKIN").Value = ReportForm.HeadUrkin
		Fields("HEAD_URKEI").Value = ReportForm.HeadUrkei
		Fields("HEAD_MEMO").Value = ReportForm.HeadMemo
		Fields("HEAD_SUBTOTAL").Value = ReportForm.HeadSubTotal
		Fields("HEAD_TAX").Value = ReportForm.HeadTax
		Fields("HEAD_TOTAL").Value = ReportForm.HeadTotal

		' Visibility follows HasLogo alone. The image is loaded whenever the file exists, and
		' otherwise the designed image is kept.
		Logo.Visible = ReportForm.HasLogo
		If IO.File.Exists(Me.ReportForm.LogoFileName) Then
            Logo.Image = System.Drawing.Image.FromFile(Me.ReportForm.LogoFileName)
        End If
		Dim HasCondition As Boolean
		' The total-amount block shows only when the format supplies a caption for it.
		HasCondition = Not String.IsNullOrEmpty(ReportForm.HeadTotalAmount)
		TotalAmountLabel.Visible = HasCondition
		TotalAmountLabel2.Visible = HasCondition
		TotalAmountTextBox.Visible = HasCondition
		TotalAmountShape.Visible = HasCondition

		Stamp1.Visible = ReportForm.HasStamp
        Stamp2.Visible = ReportForm.HasStamp

        StampHeadLabel.Visible = ReportForm.HasStampHead

		HasCondition = Not String.IsNullOrEmpty(ReportForm.HeadHacyuDate)
		HacyuDateLabel.Visible = HasCondition
		HacyuDateTextBox.Visible = HasCondition
		HacyuDateLine.Visible = HasCondition

		' Subtotal, tax and total rows are shown separately, each keyed on its own caption string.
		HasCondition = Not String.IsNullOrEmpty(ReportForm.HeadSubTotal)
		SubTotalLabel.Visible = HasCondition
		SubTotalTextBox.Visible = HasCondition
		HasCondition = Not String.IsNullOrEmpty(ReportForm.HeadTax)
		TaxLabel.Visible = HasCondition
		TaxTextBox.Visible = HasCondition
		HasCondition = Not String.IsNullOrEmpty(ReportForm.HeadTotal)
		TotalLabel.Visible = HasCondition
		TotalTextBox.Visible = HasCondition

		Comment1Label.Visible = ReportForm.HasComment1
		Comment1TextBox.Visible = ReportForm.HasComment1
		Comment1Line.Visible = ReportForm.HasComment1
		' Each comment row is placed relative to the row above, so visibility must be set before
		' this call. The calls must run in order from row 1 to row 6 because each reads the
		' previous row's freshly set position.
		Me.Repositioning(Me.HacyuDateLabel, Me.HacyuDateLine, Me.Comment1Label, Me.Comment1TextBox, Me.Comment1Line)

		Comment2Label.Visible = ReportForm.HasComment2
		Comment2TextBox.Visible = ReportForm.HasComment2
		Comment2Line.Visible = ReportForm.HasComment2
		Me.Repositioning(Me.Comment1Label, Me.Comment1Line, Me.Comment2Label, Me.Comment2TextBox, Me.Comment2Line)

		Comment3Label.Visible = ReportForm.HasComment3
		Comment3TextBox.Visible = ReportForm.HasComment3
		Comment3Line.Visible = ReportForm.HasComment3
		Me.Repositioning(Me.Comment2Label, Me.Comment2Line, Me.Comment3Label, Me.Comment3TextBox, Me.Comment3Line)

		Comment4Label.Visible = ReportForm.HasComment4
		Comment4TextBox.Visible = ReportForm.HasComment4
		Comment4Line.Visible = ReportForm.HasComment4
		Me.Repositioning(Me.Comment3Label, Me.Comment3Line, Me.Comment4Label, Me.Comment4TextBox, Me.Comment4Line)

		Comment5Label.Visible = ReportForm.HasComment5
		Comment5TextBox.Visible = ReportForm.HasComment5
		Comment5Line.Visible = ReportForm.HasComment5
		Me.Repositioning(Me.Comment4Label, Me.Comment4Line, Me.Comment5Label, Me.Comment5TextBox, Me.Comment5Line)

		Comment6Label.Visible = ReportForm.HasComment6
		Comment6TextBox.Visible = ReportForm.HasComment6
		Comment6Line.Visible = ReportForm.HasComment6
		Me.Repositioning(Me.Comment5Label, Me.Comment5Line, Me.Comment6Label, Me.Comment6TextBox, Me.Comment6Line)

		SignatureLabel.Visible = ReportForm.HasSignature
		SignatureLabel2.Visible = ReportForm.HasSignature
		SignatureLine.Visible = ReportForm.HasSignature
        SignatureLine2.Visible = ReportForm.HasSignature

		' Each detail column's label and text box are shown only when the format gives that column
		' a non-empty caption.
		HasCondition = Not String.IsNullOrEmpty(ReportForm.HeadSyohn)
		SyohnLabel.Visible = HasCondition
		SyohnTextBox.Visible = HasCondition

		HasCondition = Not String.IsNullOrEmpty(ReportForm.HeadHinban)
		HinbanLabel.Visible = HasCondition
		HinbanTextBox.Visible = HasCondition

		HasCondition = Not String.IsNullOrEmpty(ReportForm.HeadKosu)
		KosuLabel.Visible = HasCondition
		KosuTextBox.Visible = HasCondition

		HasCondition = Not String.IsNullOrEmpty(ReportForm.HeadUrkin)
		UrkinLabel.Visible = HasCondition
		UrkinTextBox.Visible = HasCondition

		HasCondition = Not String.IsNullOrEmpty(ReportForm.HeadUrkei)
		UrkeiLabel.Visible = HasCondition
		UrkeiTextBox.Visible = HasCondition

		HasCondition = Not String.IsNullOrEmpty(ReportForm.HeadMemo)
		MemoLabel.Visible = HasCondition
		MemoTextBox.Visible = HasCondition

		' For this format type the memo caption can still show while its text box is hidden.
		If TypeOf ReportForm Is Format受注確認書 Then
			MemoTextBox.Visible = False
		End If

		Bank.Visible = ReportForm.HasBank
		' The image is cleared when the bank block is off, no name is given or the file is
		' missing, so no designed image is left behind.
		If ReportForm.HasBank AndAlso Not String.IsNullOrEmpty(BankFileName) AndAlso IO.File.Exists(BankFileName) Then
			Bank.Image = System.Drawing.Image.FromFile(BankFileName)
		Else
			Bank.Image = Nothing
		End If
	End Sub

	''' <summary>
	''' Stacks a comment row under the previous one and moves its underline to the label's bottom
	''' edge.
	''' </summary>
	Private Sub Repositioning(previousLabel As Label, previousLine As Line, label As Label, text As TextBox, line As Line)

		' A visible previous row ends at its line's Y1, which is its label Top plus Height. A
		' hidden one gives up its slot. For example, with a previous Top of 1.0 and Height of 0.2,
		' this row starts at 1.2 when the previous row is visible and at 1.0 when it is hidden.
		If previousLabel.Visible Then
			label.Top = previousLine.Y1
		Else
			' Hidden rows still get a Top, so several hidden rows in a row collapse onto one slot
			' and the next visible row moves up to it.
			label.Top = previousLabel.Top
		End If

		text.Top = label.Top

		' Y2 is set equal to Y1, which keeps the underline horizontal at the new height.
		line.Y1 = label.Top + label.Height
		line.Y2 = line.Y1
	End Sub

	''' <summary>
	''' Runs each time the group header is formatted and adds the honorific to one of the two name
	''' boxes.
	''' </summary>
	Private Sub GroupHeader1_Format(sender As Object, e As EventArgs) Handles GroupHeader1.Format
		' When the second name is blank or whitespace, the suffix goes on the first name.
		' Otherwise only the second name gets it, so the honorific appears once.
		If String.IsNullOrWhiteSpace(Me.txtNAME2.Value.ToString) Then
			Me.txtNAME.Text = Me.txtNAME.Value.ToString + " 御中"
		Else
			Me.txtNAME2.Text = Me.txtNAME2.Value.ToString + " 御中"
		End If
	End Sub
End Class
