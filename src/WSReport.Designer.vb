<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class WSReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'セクション レポートは、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Note: 以下のプロシージャは ActiveReports デザイナーで必要です。
    'ActiveReports デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(WSReport))
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.SyohnTextBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.HinbanTextBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.KosuTextBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.UrkinTextBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.UrkeiTextBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.MemoTextBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
		Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.TotalAmountShape = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtNAME = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Logo = New GrapeCity.ActiveReports.SectionReportModel.Picture()
		Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TotalAmountLabel = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TotalAmountTextBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TotalAmountLabel2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.HacyuDateLabel = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.HacyuDateTextBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Comment1Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Comment1TextBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Comment2Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Comment2TextBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Comment3Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Comment3TextBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Comment4Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Comment4TextBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Comment5Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Comment5TextBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Comment6Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Comment6TextBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Stamp1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Stamp2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.StampHeadLabel = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.HacyuDateLine = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Comment1Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Comment2Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Comment3Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Comment4Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Comment5Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Comment6Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.CrossSectionBox1 = New GrapeCity.ActiveReports.SectionReportModel.CrossSectionBox()
		Me.CrossSectionLine3 = New GrapeCity.ActiveReports.SectionReportModel.CrossSectionLine()
		Me.CrossSectionLine1 = New GrapeCity.ActiveReports.SectionReportModel.CrossSectionLine()
		Me.CrossSectionLine2 = New GrapeCity.ActiveReports.SectionReportModel.CrossSectionLine()
		Me.CrossSectionLine4 = New GrapeCity.ActiveReports.SectionReportModel.CrossSectionLine()
		Me.CrossSectionLine5 = New GrapeCity.ActiveReports.SectionReportModel.CrossSectionLine()
		Me.txtNAME2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Bank = New GrapeCity.ActiveReports.SectionReportModel.Picture()
		Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.SubTotalTextBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TaxTextBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TotalTextBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.SubTotalLabel = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TaxLabel = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TotalLabel = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.SignatureLabel = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.SignatureLabel2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.SignatureLine = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.SignatureLine2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.MemoLabel = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.SyohnLabel = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.HinbanLabel = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.KosuLabel = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.UrkinLabel = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.UrkeiLabel = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		CType(Me.SyohnTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.HinbanTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KosuTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UrkinTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UrkeiTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.MemoTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtNAME, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Logo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TotalAmountLabel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TotalAmountTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TotalAmountLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.HacyuDateLabel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.HacyuDateTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Comment1Label, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Comment1TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Comment2Label, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Comment2TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Comment3Label, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Comment3TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Comment4Label, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Comment4TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Comment5Label, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Comment5TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Comment6Label, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Comment6TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.StampHeadLabel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtNAME2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Bank, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SubTotalTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TaxTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TotalTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SubTotalLabel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TaxLabel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TotalLabel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SignatureLabel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SignatureLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.MemoLabel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SyohnLabel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.HinbanLabel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KosuLabel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UrkinLabel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UrkeiLabel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'PageHeader
		'
		Me.PageHeader.Height = 0!
		Me.PageHeader.Name = "PageHeader"
		'
		'Detail
		'
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SyohnTextBox, Me.HinbanTextBox, Me.KosuTextBox, Me.UrkinTextBox, Me.UrkeiTextBox, Me.MemoTextBox, Me.Line2})
		Me.Detail.Height = 0.2759843!
		Me.Detail.KeepTogether = True
		Me.Detail.Name = "Detail"
		'
		'SyohnTextBox
		'
		Me.SyohnTextBox.DataField = "SYOHN"
		Me.SyohnTextBox.Height = 0.2755905!
		Me.SyohnTextBox.Left = 0!
		Me.SyohnTextBox.Name = "SyohnTextBox"
		Me.SyohnTextBox.Padding = New GrapeCity.ActiveReports.PaddingEx(3, 0, 0, 0)
		Me.SyohnTextBox.Style = "vertical-align: middle"
		Me.SyohnTextBox.Text = "123456789012345678901234567890123456789012345678901234567890"
		Me.SyohnTextBox.Top = 0!
		Me.SyohnTextBox.Width = 2.614174!
		'
		'HinbanTextBox
		'
		Me.HinbanTextBox.DataField = "HINBAN"
		Me.HinbanTextBox.Height = 0.2755905!
		Me.HinbanTextBox.Left = 2.614173!
		Me.HinbanTextBox.Name = "HinbanTextBox"
		Me.HinbanTextBox.Padding = New GrapeCity.ActiveReports.PaddingEx(3, 0, 0, 0)
		Me.HinbanTextBox.Style = "vertical-align: middle"
		Me.HinbanTextBox.Text = "12345678901234567890"
		Me.HinbanTextBox.Top = 0!
		Me.HinbanTextBox.Width = 1.292126!
		'
		'KosuTextBox
		'
		Me.KosuTextBox.DataField = "KOSU"
		Me.KosuTextBox.Height = 0.2755905!
		Me.KosuTextBox.Left = 3.9063!
		Me.KosuTextBox.Name = "KosuTextBox"
		Me.KosuTextBox.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 3, 0)
		Me.KosuTextBox.Style = "text-align: right; vertical-align: middle"
		Me.KosuTextBox.Text = "1,234"
		Me.KosuTextBox.Top = 0!
		Me.KosuTextBox.Width = 0.4480317!
		'
		'UrkinTextBox
		'
		Me.UrkinTextBox.DataField = "URKIN"
		Me.UrkinTextBox.Height = 0.2755905!
		Me.UrkinTextBox.Left = 4.354331!
		Me.UrkinTextBox.Name = "UrkinTextBox"
		Me.UrkinTextBox.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 3, 0)
		Me.UrkinTextBox.Style = "text-align: right; vertical-align: middle"
		Me.UrkinTextBox.Text = "1,234,567"
		Me.UrkinTextBox.Top = 0!
		Me.UrkinTextBox.Width = 0.7811017!
		'
		'UrkeiTextBox
		'
		Me.UrkeiTextBox.DataField = "URKEI"
		Me.UrkeiTextBox.Height = 0.2755905!
		Me.UrkeiTextBox.Left = 5.135433!
		Me.UrkeiTextBox.Name = "UrkeiTextBox"
		Me.UrkeiTextBox.OutputFormat = resources.GetString("UrkeiTextBox.OutputFormat")
		Me.UrkeiTextBox.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 3, 0)
		Me.UrkeiTextBox.Style = "text-align: right; vertical-align: middle"
		Me.UrkeiTextBox.Text = "1,234,567"
		Me.UrkeiTextBox.Top = 0!
		Me.UrkeiTextBox.Width = 0.7811017!
		'
		'MemoTextBox
		'
		Me.MemoTextBox.DataField = "MEMO"
		Me.MemoTextBox.Height = 0.2755905!
		Me.MemoTextBox.Left = 5.916536!
		Me.MemoTextBox.Name = "MemoTextBox"
		Me.MemoTextBox.Style = "vertical-align: middle"
		Me.MemoTextBox.Text = Nothing
		Me.MemoTextBox.Top = 0!
		Me.MemoTextBox.Width = 1.567717!
		'
		'Line2
		'
		Me.Line2.Height = 0!
		Me.Line2.Left = 0!
		Me.Line2.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
		Me.Line2.LineWeight = 1!
		Me.Line2.Name = "Line2"
		Me.Line2.Top = 0.2755906!
		Me.Line2.Width = 7.48425!
		Me.Line2.X1 = 0!
		Me.Line2.X2 = 7.48425!
		Me.Line2.Y1 = 0.2755906!
		Me.Line2.Y2 = 0.2755906!
		'
		'PageFooter
		'
		Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox17})
		Me.PageFooter.Name = "PageFooter"
		'
		'TextBox17
		'
		Me.TextBox17.DataField = "FORM"
		Me.TextBox17.Height = 0.1979167!
		Me.TextBox17.Left = 6.484252!
		Me.TextBox17.Name = "TextBox17"
		Me.TextBox17.Text = "(様式ー販売①)"
		Me.TextBox17.Top = 0.05196851!
		Me.TextBox17.Width = 1!
		'
		'GroupHeader1
		'
		Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TotalAmountShape, Me.Label1, Me.TextBox1, Me.TextBox2, Me.Label2, Me.txtNAME, Me.Label3, Me.Label4, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.Label5, Me.Logo, Me.TextBox8, Me.TotalAmountLabel, Me.TotalAmountTextBox, Me.TotalAmountLabel2, Me.HacyuDateLabel, Me.HacyuDateTextBox, Me.Comment1Label, Me.Comment1TextBox, Me.Comment2Label, Me.Comment2TextBox, Me.Comment3Label, Me.Comment3TextBox, Me.Comment4Label, Me.Comment4TextBox, Me.Comment5Label, Me.Comment5TextBox, Me.Comment6Label, Me.Comment6TextBox, Me.Stamp1, Me.Stamp2, Me.StampHeadLabel, Me.HacyuDateLine, Me.Comment1Line, Me.Comment2Line, Me.Comment3Line, Me.Comment4Line, Me.Comment5Line, Me.Comment6Line, Me.CrossSectionBox1, Me.CrossSectionLine3, Me.CrossSectionLine1, Me.CrossSectionLine2, Me.CrossSectionLine4, Me.CrossSectionLine5, Me.txtNAME2, Me.Bank})
		Me.GroupHeader1.DataField = "=SDATE + ""-"" + TENPO + ""-"" + SEQ"
		Me.GroupHeader1.Height = 4.729167!
		Me.GroupHeader1.KeepTogether = True
		Me.GroupHeader1.Name = "GroupHeader1"
		Me.GroupHeader1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
		Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
		'
		'TotalAmountShape
		'
		Me.TotalAmountShape.Height = 0.3330708!
		Me.TotalAmountShape.Left = 0.1562993!
		Me.TotalAmountShape.LineWeight = 3!
		Me.TotalAmountShape.Name = "TotalAmountShape"
		Me.TotalAmountShape.RoundingRadius = 9.999999!
		Me.TotalAmountShape.Top = 2.842127!
		Me.TotalAmountShape.Width = 3.822835!
		'
		'Label1
		'
		Me.Label1.Height = 0.1979167!
		Me.Label1.HyperLink = Nothing
		Me.Label1.Left = 0.6248033!
		Me.Label1.Name = "Label1"
		Me.Label1.Style = ""
		Me.Label1.Text = "御住所："
		Me.Label1.Top = 0.4370079!
		Me.Label1.Width = 1!
		'
		'TextBox1
		'
		Me.TextBox1.DataField = "ZIPCD"
		Me.TextBox1.Height = 0.1979167!
		Me.TextBox1.Left = 0.8019688!
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Text = "000-0000"
		Me.TextBox1.Top = 0.6350396!
		Me.TextBox1.Width = 1!
		'
		'TextBox2
		'
		Me.TextBox2.DataField = "ADDR"
		Me.TextBox2.Height = 0.1979167!
		Me.TextBox2.Left = 0.6248033!
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.Text = "TextBox1"
		Me.TextBox2.Top = 0.8330709!
		Me.TextBox2.Width = 3.822834!
		'
		'Label2
		'
		Me.Label2.ClassName = "Small"
		Me.Label2.Height = 0.1456693!
		Me.Label2.HyperLink = Nothing
		Me.Label2.Left = 5.729134!
		Me.Label2.Name = "Label2"
		Me.Label2.Style = "text-align: right"
		Me.Label2.Text = "日付："
		Me.Label2.Top = 5.960464E-08!
		Me.Label2.Width = 0.7811028!
		'
		'txtNAME
		'
		Me.txtNAME.ClassName = "Heading2"
		Me.txtNAME.DataField = "NAME"
		Me.txtNAME.Height = 0.2602363!
		Me.txtNAME.Left = 0.6248033!
		Me.txtNAME.Name = "txtNAME"
		Me.txtNAME.Text = "123456789a123456789b123456789c　御中"
		Me.txtNAME.Top = 1.031102!
		Me.txtNAME.Width = 3.822834!
		'
		'Label3
		'
		Me.Label3.ClassName = "Small"
		Me.Label3.Height = 0.1456693!
		Me.Label3.HyperLink = Nothing
		Me.Label3.Left = 5.729134!
		Me.Label3.Name = "Label3"
		Me.Label3.Style = "text-align: right"
		Me.Label3.Text = "受注連番："
		Me.Label3.Top = 0.1456693!
		Me.Label3.Width = 0.7811028!
		'
		'Label4
		'
		Me.Label4.ClassName = "Small"
		Me.Label4.Height = 0.1456693!
		Me.Label4.HyperLink = Nothing
		Me.Label4.Left = 5.729134!
		Me.Label4.Name = "Label4"
		Me.Label4.Style = "text-align: right"
		Me.Label4.Text = "ページ："
		Me.Label4.Top = 0.2913387!
		Me.Label4.Width = 0.7811028!
		'
		'TextBox4
		'
		Me.TextBox4.ClassName = "Heading1"
		Me.TextBox4.DataField = "TITLE"
		Me.TextBox4.Height = 0.3330711!
		Me.TextBox4.Left = 2.242126!
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.Style = "text-align: center"
		Me.TextBox4.Text = "受　注　御　確　認　書"
		Me.TextBox4.Top = 1.874016!
		Me.TextBox4.Width = 3.124803!
		'
		'TextBox5
		'
		Me.TextBox5.ClassName = "Small"
		Me.TextBox5.DataField = "DATE"
		Me.TextBox5.Height = 0.1456693!
		Me.TextBox5.Left = 6.510237!
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.Style = "text-align: right"
		Me.TextBox5.Text = "2016年 10月 04日"
		Me.TextBox5.Top = 0!
		Me.TextBox5.Width = 0.974016!
		'
		'TextBox6
		'
		Me.TextBox6.ClassName = "Small"
		Me.TextBox6.DataField = "SEQ"
		Me.TextBox6.Height = 0.1456693!
		Me.TextBox6.Left = 6.510237!
		Me.TextBox6.Name = "TextBox6"
		Me.TextBox6.Style = "text-align: right"
		Me.TextBox6.Text = "TextBox1"
		Me.TextBox6.Top = 0.1456693!
		Me.TextBox6.Width = 0.974016!
		'
		'TextBox7
		'
		Me.TextBox7.ClassName = "Small"
		Me.TextBox7.Height = 0.1456693!
		Me.TextBox7.Left = 6.510237!
		Me.TextBox7.Name = "TextBox7"
		Me.TextBox7.Style = "text-align: right"
		Me.TextBox7.SummaryGroup = "GroupHeader1"
		Me.TextBox7.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.TextBox7.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
		Me.TextBox7.Text = "TextBox1"
		Me.TextBox7.Top = 0.2913387!
		Me.TextBox7.Width = 0.974016!
		'
		'Label5
		'
		Me.Label5.Height = 0.1979167!
		Me.Label5.HyperLink = Nothing
		Me.Label5.Left = 0.6248033!
		Me.Label5.Name = "Label5"
		Me.Label5.Style = ""
		Me.Label5.Text = "〒"
		Me.Label5.Top = 0.6350396!
		Me.Label5.Width = 0.1771654!
		'
		'Logo
		'
		Me.Logo.Height = 1.437008!
		Me.Logo.HyperLink = Nothing
		Me.Logo.ImageData = Nothing
		Me.Logo.Left = 5.031497!
		Me.Logo.Name = "Logo"
		Me.Logo.PictureAlignment = GrapeCity.ActiveReports.SectionReportModel.PictureAlignment.TopLeft
		Me.Logo.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
		Me.Logo.Top = 0.4370079!
		Me.Logo.Width = 2.362205!
		'
		'TextBox8
		'
		Me.TextBox8.DataField = "DEAR"
		Me.TextBox8.Height = 0.4476377!
		Me.TextBox8.Left = 0.1562995!
		Me.TextBox8.Name = "TextBox8"
		Me.TextBox8.Text = "いつも格別のご愛顧を賜りまして誠に有難うございます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "御社よりの発注に関しまして、本書をもって確認致します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下記確認頂ければ" & 
	"、連絡は不要でございます。"
		Me.TextBox8.Top = 2.279922!
		Me.TextBox8.Width = 3.822834!
		'
		'TotalAmountLabel
		'
		Me.TotalAmountLabel.ClassName = "Large"
		Me.TotalAmountLabel.DataField = "HEAD_TOTAL_AMOUNT"
		Me.TotalAmountLabel.Height = 0.3330711!
		Me.TotalAmountLabel.HyperLink = Nothing
		Me.TotalAmountLabel.Left = 0.1562995!
		Me.TotalAmountLabel.Name = "TotalAmountLabel"
		Me.TotalAmountLabel.Style = "text-align: right; vertical-align: middle"
		Me.TotalAmountLabel.Text = "御発注金額"
		Me.TotalAmountLabel.Top = 2.842126!
		Me.TotalAmountLabel.Width = 1.468504!
		'
		'TotalAmountTextBox
		'
		Me.TotalAmountTextBox.ClassName = "Large"
		Me.TotalAmountTextBox.CurrencyCulture = New System.Globalization.CultureInfo("ja-JP")
		Me.TotalAmountTextBox.DataField = "TOTAL"
		Me.TotalAmountTextBox.Height = 0.3330707!
		Me.TotalAmountTextBox.Left = 1.624804!
		Me.TotalAmountTextBox.Name = "TotalAmountTextBox"
		Me.TotalAmountTextBox.OutputFormat = resources.GetString("TotalAmountTextBox.OutputFormat")
		Me.TotalAmountTextBox.Style = "text-align: right; vertical-align: middle"
		Me.TotalAmountTextBox.Text = "\123,456,789-"
		Me.TotalAmountTextBox.Top = 2.842126!
		Me.TotalAmountTextBox.Width = 1.625197!
		'
		'TotalAmountLabel2
		'
		Me.TotalAmountLabel2.ClassName = "Large"
		Me.TotalAmountLabel2.Height = 0.3330711!
		Me.TotalAmountLabel2.HyperLink = Nothing
		Me.TotalAmountLabel2.Left = 3.25!
		Me.TotalAmountLabel2.Name = "TotalAmountLabel2"
		Me.TotalAmountLabel2.Style = "text-align: left; vertical-align: middle"
		Me.TotalAmountLabel2.Text = "（税込）"
		Me.TotalAmountLabel2.Top = 2.842126!
		Me.TotalAmountLabel2.Width = 0.729134!
		'
		'HacyuDateLabel
		'
		Me.HacyuDateLabel.DataField = "HEAD_HACYU_DATE"
		Me.HacyuDateLabel.Height = 0.1979167!
		Me.HacyuDateLabel.HyperLink = Nothing
		Me.HacyuDateLabel.Left = 0.1562995!
		Me.HacyuDateLabel.Name = "HacyuDateLabel"
		Me.HacyuDateLabel.Style = "text-align: justify; text-justify: distribute-all-lines; vertical-align: middle"
		Me.HacyuDateLabel.Text = "発注書日付："
		Me.HacyuDateLabel.Top = 3.279528!
		Me.HacyuDateLabel.Width = 1!
		'
		'HacyuDateTextBox
		'
		Me.HacyuDateTextBox.DataField = "HACYU_DATE"
		Me.HacyuDateTextBox.Height = 0.1979167!
		Me.HacyuDateTextBox.Left = 1.156299!
		Me.HacyuDateTextBox.Name = "HacyuDateTextBox"
		Me.HacyuDateTextBox.Style = "vertical-align: middle"
		Me.HacyuDateTextBox.Text = "2016年9月30日"
		Me.HacyuDateTextBox.Top = 3.279528!
		Me.HacyuDateTextBox.Width = 3.875197!
		'
		'Comment1Label
		'
		Me.Comment1Label.DataField = "HEAD_COMMENT1"
		Me.Comment1Label.Height = 0.1979167!
		Me.Comment1Label.HyperLink = Nothing
		Me.Comment1Label.Left = 0.1562993!
		Me.Comment1Label.Name = "Comment1Label"
		Me.Comment1Label.Style = "text-align: justify; text-justify: distribute-all-lines; vertical-align: middle"
		Me.Comment1Label.Text = "支払い条件："
		Me.Comment1Label.Top = 3.47756!
		Me.Comment1Label.Width = 1!
		'
		'Comment1TextBox
		'
		Me.Comment1TextBox.DataField = "COMMENT1"
		Me.Comment1TextBox.Height = 0.1979167!
		Me.Comment1TextBox.Left = 1.156299!
		Me.Comment1TextBox.Name = "Comment1TextBox"
		Me.Comment1TextBox.Style = "vertical-align: middle"
		Me.Comment1TextBox.Text = "123456789012345678901234567890123456789012345678901234567890"
		Me.Comment1TextBox.Top = 3.47756!
		Me.Comment1TextBox.Width = 3.875197!
		'
		'Comment2Label
		'
		Me.Comment2Label.DataField = "HEAD_COMMENT2"
		Me.Comment2Label.Height = 0.1979167!
		Me.Comment2Label.HyperLink = Nothing
		Me.Comment2Label.Left = 0.1562995!
		Me.Comment2Label.Name = "Comment2Label"
		Me.Comment2Label.Style = "text-align: justify; text-justify: distribute-all-lines; vertical-align: middle"
		Me.Comment2Label.Text = "案件名："
		Me.Comment2Label.Top = 3.675591!
		Me.Comment2Label.Width = 1!
		'
		'Comment2TextBox
		'
		Me.Comment2TextBox.DataField = "COMMENT2"
		Me.Comment2TextBox.Height = 0.1979167!
		Me.Comment2TextBox.Left = 1.156299!
		Me.Comment2TextBox.Name = "Comment2TextBox"
		Me.Comment2TextBox.Style = "vertical-align: middle"
		Me.Comment2TextBox.Text = "123456789012345678901234567890123456789012345678901234567890"
		Me.Comment2TextBox.Top = 3.675591!
		Me.Comment2TextBox.Width = 3.875197!
		'
		'Comment3Label
		'
		Me.Comment3Label.DataField = "HEAD_COMMENT3"
		Me.Comment3Label.Height = 0.1979167!
		Me.Comment3Label.HyperLink = Nothing
		Me.Comment3Label.Left = 0.1562993!
		Me.Comment3Label.Name = "Comment3Label"
		Me.Comment3Label.Style = "text-align: justify; text-justify: distribute-all-lines; vertical-align: middle"
		Me.Comment3Label.Text = "納入場所："
		Me.Comment3Label.Top = 3.873622!
		Me.Comment3Label.Width = 1!
		'
		'Comment3TextBox
		'
		Me.Comment3TextBox.DataField = "COMMENT3"
		Me.Comment3TextBox.Height = 0.1979167!
		Me.Comment3TextBox.Left = 1.156299!
		Me.Comment3TextBox.Name = "Comment3TextBox"
		Me.Comment3TextBox.Style = "vertical-align: middle"
		Me.Comment3TextBox.Text = "123456789012345678901234567890123456789012345678901234567890"
		Me.Comment3TextBox.Top = 3.873622!
		Me.Comment3TextBox.Width = 3.875197!
		'
		'Comment4Label
		'
		Me.Comment4Label.DataField = "HEAD_COMMENT4"
		Me.Comment4Label.Height = 0.1979167!
		Me.Comment4Label.HyperLink = Nothing
		Me.Comment4Label.Left = 0.1562995!
		Me.Comment4Label.Name = "Comment4Label"
		Me.Comment4Label.Style = "text-align: justify; text-justify: distribute-all-lines; vertical-align: middle"
		Me.Comment4Label.Text = "納品日："
		Me.Comment4Label.Top = 4.071654!
		Me.Comment4Label.Width = 1!
		'
		'Comment4TextBox
		'
		Me.Comment4TextBox.DataField = "COMMENT4"
		Me.Comment4TextBox.Height = 0.1979167!
		Me.Comment4TextBox.Left = 1.156299!
		Me.Comment4TextBox.Name = "Comment4TextBox"
		Me.Comment4TextBox.Style = "vertical-align: middle"
		Me.Comment4TextBox.Text = "123456789012345678901234567890123456789012345678901234567890"
		Me.Comment4TextBox.Top = 4.071654!
		Me.Comment4TextBox.Width = 3.875197!
		'
		'Comment5Label
		'
		Me.Comment5Label.DataField = "HEAD_COMMENT5"
		Me.Comment5Label.Height = 0.1979167!
		Me.Comment5Label.HyperLink = Nothing
		Me.Comment5Label.Left = 0.1562993!
		Me.Comment5Label.Name = "Comment5Label"
		Me.Comment5Label.Style = "text-align: justify; text-justify: distribute-all-lines; vertical-align: middle"
		Me.Comment5Label.Text = "送料："
		Me.Comment5Label.Top = 4.269686!
		Me.Comment5Label.Width = 1!
		'
		'Comment5TextBox
		'
		Me.Comment5TextBox.DataField = "COMMENT5"
		Me.Comment5TextBox.Height = 0.1979167!
		Me.Comment5TextBox.Left = 1.156299!
		Me.Comment5TextBox.Name = "Comment5TextBox"
		Me.Comment5TextBox.Style = "vertical-align: middle"
		Me.Comment5TextBox.Text = "123456789012345678901234567890123456789012345678901234567890"
		Me.Comment5TextBox.Top = 4.269686!
		Me.Comment5TextBox.Width = 3.875197!
		'
		'Comment6Label
		'
		Me.Comment6Label.DataField = "HEAD_COMMENT6"
		Me.Comment6Label.Height = 0.1979167!
		Me.Comment6Label.HyperLink = Nothing
		Me.Comment6Label.Left = 0.1562995!
		Me.Comment6Label.Name = "Comment6Label"
		Me.Comment6Label.Style = "text-align: justify; text-justify: distribute-all-lines; vertical-align: middle"
		Me.Comment6Label.Text = "担当者："
		Me.Comment6Label.Top = 4.467718!
		Me.Comment6Label.Width = 1!
		'
		'Comment6TextBox
		'
		Me.Comment6TextBox.DataField = "COMMENT6"
		Me.Comment6TextBox.Height = 0.1979167!
		Me.Comment6TextBox.Left = 1.156299!
		Me.Comment6TextBox.Name = "Comment6TextBox"
		Me.Comment6TextBox.Style = "vertical-align: middle"
		Me.Comment6TextBox.Text = "123456789012345678901234567890123456789012345678901234567890"
		Me.Comment6TextBox.Top = 4.467718!
		Me.Comment6TextBox.Width = 3.875197!
		'
		'Stamp1
		'
		Me.Stamp1.Height = 0.791732!
		Me.Stamp1.Left = 5.729135!
		Me.Stamp1.Name = "Stamp1"
		Me.Stamp1.RoundingRadius = 9.999999!
		Me.Stamp1.Top = 2.279922!
		Me.Stamp1.Width = 0.7188972!
		'
		'Stamp2
		'
		Me.Stamp2.Height = 0.791732!
		Me.Stamp2.Left = 6.448032!
		Me.Stamp2.Name = "Stamp2"
		Me.Stamp2.RoundingRadius = 9.999999!
		Me.Stamp2.Top = 2.279922!
		Me.Stamp2.Width = 0.7188972!
		'
		'StampHeadLabel
		'
		Me.StampHeadLabel.ClassName = "Small"
		Me.StampHeadLabel.Height = 0.1456693!
		Me.StampHeadLabel.HyperLink = Nothing
		Me.StampHeadLabel.Left = 5.366929!
		Me.StampHeadLabel.Name = "StampHeadLabel"
		Me.StampHeadLabel.Style = "text-align: right"
		Me.StampHeadLabel.Text = "事業本部"
		Me.StampHeadLabel.Top = 2.134253!
		Me.StampHeadLabel.Width = 0.7811028!
		'
		'HacyuDateLine
		'
		Me.HacyuDateLine.Height = 6.508827E-05!
		Me.HacyuDateLine.Left = 0.1561687!
		Me.HacyuDateLine.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
		Me.HacyuDateLine.LineWeight = 1!
		Me.HacyuDateLine.Name = "HacyuDateLine"
		Me.HacyuDateLine.Top = 3.477495!
		Me.HacyuDateLine.Width = 4.883989!
		Me.HacyuDateLine.X1 = 5.040158!
		Me.HacyuDateLine.X2 = 0.1561687!
		Me.HacyuDateLine.Y1 = 3.47756!
		Me.HacyuDateLine.Y2 = 3.477495!
		'
		'Comment1Line
		'
		Me.Comment1Line.Height = 6.508827E-05!
		Me.Comment1Line.Left = 0.1561687!
		Me.Comment1Line.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
		Me.Comment1Line.LineWeight = 1!
		Me.Comment1Line.Name = "Comment1Line"
		Me.Comment1Line.Top = 3.675526!
		Me.Comment1Line.Width = 4.883989!
		Me.Comment1Line.X1 = 5.040158!
		Me.Comment1Line.X2 = 0.1561687!
		Me.Comment1Line.Y1 = 3.675591!
		Me.Comment1Line.Y2 = 3.675526!
		'
		'Comment2Line
		'
		Me.Comment2Line.Height = 6.484985E-05!
		Me.Comment2Line.Left = 0.1561687!
		Me.Comment2Line.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
		Me.Comment2Line.LineWeight = 1!
		Me.Comment2Line.Name = "Comment2Line"
		Me.Comment2Line.Top = 3.873558!
		Me.Comment2Line.Width = 4.883989!
		Me.Comment2Line.X1 = 5.040158!
		Me.Comment2Line.X2 = 0.1561687!
		Me.Comment2Line.Y1 = 3.873623!
		Me.Comment2Line.Y2 = 3.873558!
		'
		'Comment3Line
		'
		Me.Comment3Line.Height = 6.389618E-05!
		Me.Comment3Line.Left = 0.1561687!
		Me.Comment3Line.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
		Me.Comment3Line.LineWeight = 1!
		Me.Comment3Line.Name = "Comment3Line"
		Me.Comment3Line.Top = 4.07159!
		Me.Comment3Line.Width = 4.883989!
		Me.Comment3Line.X1 = 5.040158!
		Me.Comment3Line.X2 = 0.1561687!
		Me.Comment3Line.Y1 = 4.071654!
		Me.Comment3Line.Y2 = 4.07159!
		'
		'Comment4Line
		'
		Me.Comment4Line.Height = 6.437302E-05!
		Me.Comment4Line.Left = 0.1475074!
		Me.Comment4Line.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
		Me.Comment4Line.LineWeight = 1!
		Me.Comment4Line.Name = "Comment4Line"
		Me.Comment4Line.Top = 4.269622!
		Me.Comment4Line.Width = 4.88399!
		Me.Comment4Line.X1 = 5.031497!
		Me.Comment4Line.X2 = 0.1475074!
		Me.Comment4Line.Y1 = 4.269686!
		Me.Comment4Line.Y2 = 4.269622!
		'
		'Comment5Line
		'
		Me.Comment5Line.Height = 6.389618E-05!
		Me.Comment5Line.Left = 0.1561687!
		Me.Comment5Line.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
		Me.Comment5Line.LineWeight = 1!
		Me.Comment5Line.Name = "Comment5Line"
		Me.Comment5Line.Top = 4.467654!
		Me.Comment5Line.Width = 4.883989!
		Me.Comment5Line.X1 = 5.040158!
		Me.Comment5Line.X2 = 0.1561687!
		Me.Comment5Line.Y1 = 4.467718!
		Me.Comment5Line.Y2 = 4.467654!
		'
		'Comment6Line
		'
		Me.Comment6Line.Height = 6.389618E-05!
		Me.Comment6Line.Left = 0.1561687!
		Me.Comment6Line.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
		Me.Comment6Line.LineWeight = 1!
		Me.Comment6Line.Name = "Comment6Line"
		Me.Comment6Line.Top = 4.665685!
		Me.Comment6Line.Width = 4.883989!
		Me.Comment6Line.X1 = 5.040158!
		Me.Comment6Line.X2 = 0.1561687!
		Me.Comment6Line.Y1 = 4.665749!
		Me.Comment6Line.Y2 = 4.665685!
		'
		'CrossSectionBox1
		'
		Me.CrossSectionBox1.Bottom = 0.8267717!
		Me.CrossSectionBox1.Left = 0!
		Me.CrossSectionBox1.LineWeight = 3!
		Me.CrossSectionBox1.Name = "CrossSectionBox1"
		Me.CrossSectionBox1.Right = 7.484252!
		Me.CrossSectionBox1.Top = 4.718504!
		'
		'CrossSectionLine3
		'
		Me.CrossSectionLine3.Bottom = 0!
		Me.CrossSectionLine3.Left = 4.354331!
		Me.CrossSectionLine3.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
		Me.CrossSectionLine3.LineWeight = 1!
		Me.CrossSectionLine3.Name = "CrossSectionLine3"
		Me.CrossSectionLine3.Top = 4.718504!
		'
		'CrossSectionLine1
		'
		Me.CrossSectionLine1.Bottom = 0!
		Me.CrossSectionLine1.Left = 2.614173!
		Me.CrossSectionLine1.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
		Me.CrossSectionLine1.LineWeight = 1!
		Me.CrossSectionLine1.Name = "CrossSectionLine1"
		Me.CrossSectionLine1.Top = 4.718504!
		'
		'CrossSectionLine2
		'
		Me.CrossSectionLine2.Bottom = 0!
		Me.CrossSectionLine2.Left = 3.9063!
		Me.CrossSectionLine2.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
		Me.CrossSectionLine2.LineWeight = 1!
		Me.CrossSectionLine2.Name = "CrossSectionLine2"
		Me.CrossSectionLine2.Top = 4.718504!
		'
		'CrossSectionLine4
		'
		Me.CrossSectionLine4.Bottom = 0.8267717!
		Me.CrossSectionLine4.Left = 5.135433!
		Me.CrossSectionLine4.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
		Me.CrossSectionLine4.LineWeight = 1!
		Me.CrossSectionLine4.Name = "CrossSectionLine4"
		Me.CrossSectionLine4.Top = 4.718504!
		'
		'CrossSectionLine5
		'
		Me.CrossSectionLine5.Bottom = 0.8267717!
		Me.CrossSectionLine5.Left = 5.916536!
		Me.CrossSectionLine5.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
		Me.CrossSectionLine5.LineWeight = 1!
		Me.CrossSectionLine5.Name = "CrossSectionLine5"
		Me.CrossSectionLine5.Top = 4.718504!
		'
		'txtNAME2
		'
		Me.txtNAME2.ClassName = "Heading2"
		Me.txtNAME2.DataField = "NAME2"
		Me.txtNAME2.Height = 0.2602363!
		Me.txtNAME2.Left = 0.6248032!
		Me.txtNAME2.Name = "txtNAME2"
		Me.txtNAME2.Text = "123456789a123456789b123456789c　御中"
		Me.txtNAME2.Top = 1.291339!
		Me.txtNAME2.Width = 3.822834!
		'
		'Bank
		'
		Me.Bank.Height = 1.311024!
		Me.Bank.HyperLink = Nothing
		Me.Bank.ImageData = Nothing
		Me.Bank.Left = 5.039371!
		Me.Bank.Name = "Bank"
		Me.Bank.PictureAlignment = GrapeCity.ActiveReports.SectionReportModel.PictureAlignment.TopLeft
		Me.Bank.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
		Me.Bank.Top = 3.385827!
		Me.Bank.Width = 2.440945!
		'
		'GroupFooter1
		'
		Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubTotalTextBox, Me.TaxTextBox, Me.TotalTextBox, Me.SubTotalLabel, Me.TaxLabel, Me.TotalLabel, Me.Line3, Me.Line4, Me.SignatureLabel, Me.SignatureLabel2, Me.SignatureLine, Me.SignatureLine2})
		Me.GroupFooter1.Height = 2.535105!
		Me.GroupFooter1.Name = "GroupFooter1"
		Me.GroupFooter1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
		'
		'SubTotalTextBox
		'
		Me.SubTotalTextBox.DataField = "SUBTOTAL"
		Me.SubTotalTextBox.Height = 0.2755905!
		Me.SubTotalTextBox.Left = 5.135434!
		Me.SubTotalTextBox.Name = "SubTotalTextBox"
		Me.SubTotalTextBox.OutputFormat = resources.GetString("SubTotalTextBox.OutputFormat")
		Me.SubTotalTextBox.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 3, 0)
		Me.SubTotalTextBox.Style = "text-align: right; vertical-align: middle"
		Me.SubTotalTextBox.Text = "1,234,567"
		Me.SubTotalTextBox.Top = 0!
		Me.SubTotalTextBox.Width = 0.7811017!
		'
		'TaxTextBox
		'
		Me.TaxTextBox.DataField = "TAX"
		Me.TaxTextBox.Height = 0.2755905!
		Me.TaxTextBox.Left = 5.135434!
		Me.TaxTextBox.Name = "TaxTextBox"
		Me.TaxTextBox.OutputFormat = resources.GetString("TaxTextBox.OutputFormat")
		Me.TaxTextBox.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 3, 0)
		Me.TaxTextBox.Style = "text-align: right; vertical-align: middle"
		Me.TaxTextBox.Text = "1,234,567"
		Me.TaxTextBox.Top = 0.2755906!
		Me.TaxTextBox.Width = 0.7811017!
		'
		'TotalTextBox
		'
		Me.TotalTextBox.CurrencyCulture = New System.Globalization.CultureInfo("ja-JP")
		Me.TotalTextBox.DataField = "TOTAL"
		Me.TotalTextBox.Height = 0.2755905!
		Me.TotalTextBox.Left = 5.135434!
		Me.TotalTextBox.Name = "TotalTextBox"
		Me.TotalTextBox.OutputFormat = resources.GetString("TotalTextBox.OutputFormat")
		Me.TotalTextBox.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 3, 0)
		Me.TotalTextBox.Style = "text-align: right; vertical-align: middle"
		Me.TotalTextBox.Text = "1,234,567"
		Me.TotalTextBox.Top = 0.5511811!
		Me.TotalTextBox.Width = 0.7811017!
		'
		'SubTotalLabel
		'
		Me.SubTotalLabel.DataField = "HEAD_SUBTOTAL"
		Me.SubTotalLabel.Height = 0.2755905!
		Me.SubTotalLabel.HyperLink = Nothing
		Me.SubTotalLabel.Left = 4.572835!
		Me.SubTotalLabel.Name = "SubTotalLabel"
		Me.SubTotalLabel.Style = "text-align: center; vertical-align: middle"
		Me.SubTotalLabel.Text = "小計"
		Me.SubTotalLabel.Top = 0!
		Me.SubTotalLabel.Width = 0.5625982!
		'
		'TaxLabel
		'
		Me.TaxLabel.DataField = "HEAD_TAX"
		Me.TaxLabel.Height = 0.2755905!
		Me.TaxLabel.HyperLink = Nothing
		Me.TaxLabel.Left = 4.572835!
		Me.TaxLabel.Name = "TaxLabel"
		Me.TaxLabel.Style = "text-align: center; vertical-align: middle"
		Me.TaxLabel.Text = "消費税"
		Me.TaxLabel.Top = 0.2755906!
		Me.TaxLabel.Width = 0.5625982!
		'
		'TotalLabel
		'
		Me.TotalLabel.DataField = "HEAD_TOTAL"
		Me.TotalLabel.Height = 0.2755905!
		Me.TotalLabel.HyperLink = Nothing
		Me.TotalLabel.Left = 4.572835!
		Me.TotalLabel.Name = "TotalLabel"
		Me.TotalLabel.Style = "text-align: center; vertical-align: middle"
		Me.TotalLabel.Text = "合計"
		Me.TotalLabel.Top = 0.5511811!
		Me.TotalLabel.Width = 0.5625982!
		'
		'Line3
		'
		Me.Line3.Height = 0!
		Me.Line3.Left = 0!
		Me.Line3.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
		Me.Line3.LineWeight = 1!
		Me.Line3.Name = "Line3"
		Me.Line3.Top = 0.2755906!
		Me.Line3.Width = 7.48425!
		Me.Line3.X1 = 0!
		Me.Line3.X2 = 7.48425!
		Me.Line3.Y1 = 0.2755906!
		Me.Line3.Y2 = 0.2755906!
		'
		'Line4
		'
		Me.Line4.Height = 0!
		Me.Line4.Left = 0!
		Me.Line4.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
		Me.Line4.LineWeight = 1!
		Me.Line4.Name = "Line4"
		Me.Line4.Top = 0.5511811!
		Me.Line4.Width = 7.48425!
		Me.Line4.X1 = 0!
		Me.Line4.X2 = 7.48425!
		Me.Line4.Y1 = 0.5511811!
		Me.Line4.Y2 = 0.5511811!
		'
		'SignatureLabel
		'
		Me.SignatureLabel.Height = 0.7917324!
		Me.SignatureLabel.HyperLink = Nothing
		Me.SignatureLabel.Left = 0.1562992!
		Me.SignatureLabel.Name = "SignatureLabel"
		Me.SignatureLabel.Style = "text-align: left; text-justify: auto"
		Me.SignatureLabel.Text = "《 物品受領確認欄 》" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "上記の通り受領確認いたしました" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　年　　月　　日"
		Me.SignatureLabel.Top = 0.9795277!
		Me.SignatureLabel.Width = 3.75!
		'
		'SignatureLabel2
		'
		Me.SignatureLabel2.Height = 0.1979167!
		Me.SignatureLabel2.HyperLink = Nothing
		Me.SignatureLabel2.Left = 0.1562992!
		Me.SignatureLabel2.Name = "SignatureLabel2"
		Me.SignatureLabel2.Style = "text-align: right; text-justify: auto"
		Me.SignatureLabel2.Text = "㊞　（サイン）"
		Me.SignatureLabel2.Top = 2.166929!
		Me.SignatureLabel2.Width = 3.75!
		'
		'SignatureLine
		'
		Me.SignatureLine.Height = 0!
		Me.SignatureLine.Left = 0.1562992!
		Me.SignatureLine.LineWeight = 2!
		Me.SignatureLine.Name = "SignatureLine"
		Me.SignatureLine.Top = 2.36496!
		Me.SignatureLine.Width = 3.75!
		Me.SignatureLine.X1 = 0.1562992!
		Me.SignatureLine.X2 = 3.906299!
		Me.SignatureLine.Y1 = 2.36496!
		Me.SignatureLine.Y2 = 2.36496!
		'
		'SignatureLine2
		'
		Me.SignatureLine2.Height = 0!
		Me.SignatureLine2.Left = 0.1562992!
		Me.SignatureLine2.LineWeight = 2!
		Me.SignatureLine2.Name = "SignatureLine2"
		Me.SignatureLine2.Top = 2.406693!
		Me.SignatureLine2.Width = 3.75!
		Me.SignatureLine2.X1 = 0.1562992!
		Me.SignatureLine2.X2 = 3.906299!
		Me.SignatureLine2.Y1 = 2.406693!
		Me.SignatureLine2.Y2 = 2.406693!
		'
		'GroupHeader2
		'
		Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.MemoLabel, Me.SyohnLabel, Me.HinbanLabel, Me.KosuLabel, Me.UrkinLabel, Me.UrkeiLabel, Me.Line1})
		Me.GroupHeader2.DataField = "PAGE"
		Me.GroupHeader2.Height = 0.2759843!
		Me.GroupHeader2.KeepTogether = True
		Me.GroupHeader2.Name = "GroupHeader2"
		Me.GroupHeader2.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
		'
		'MemoLabel
		'
		Me.MemoLabel.DataField = "HEAD_MEMO"
		Me.MemoLabel.Height = 0.2755905!
		Me.MemoLabel.HyperLink = Nothing
		Me.MemoLabel.Left = 5.916536!
		Me.MemoLabel.Name = "MemoLabel"
		Me.MemoLabel.Style = "text-align: center; vertical-align: middle"
		Me.MemoLabel.Text = "備考"
		Me.MemoLabel.Top = 0!
		Me.MemoLabel.Width = 1.567717!
		'
		'SyohnLabel
		'
		Me.SyohnLabel.DataField = "HEAD_SYOHN"
		Me.SyohnLabel.Height = 0.2755905!
		Me.SyohnLabel.HyperLink = Nothing
		Me.SyohnLabel.Left = 0!
		Me.SyohnLabel.Name = "SyohnLabel"
		Me.SyohnLabel.Style = "text-align: center; vertical-align: middle"
		Me.SyohnLabel.Text = "商　品　名"
		Me.SyohnLabel.Top = 0!
		Me.SyohnLabel.Width = 2.614174!
		'
		'HinbanLabel
		'
		Me.HinbanLabel.DataField = "HEAD_HINBAN"
		Me.HinbanLabel.Height = 0.2755905!
		Me.HinbanLabel.HyperLink = Nothing
		Me.HinbanLabel.Left = 2.614173!
		Me.HinbanLabel.Name = "HinbanLabel"
		Me.HinbanLabel.Style = "text-align: center; vertical-align: middle"
		Me.HinbanLabel.Text = "型　　　番"
		Me.HinbanLabel.Top = 0!
		Me.HinbanLabel.Width = 1.292126!
		'
		'KosuLabel
		'
		Me.KosuLabel.DataField = "HEAD_KOSU"
		Me.KosuLabel.Height = 0.2755905!
		Me.KosuLabel.HyperLink = Nothing
		Me.KosuLabel.Left = 3.9063!
		Me.KosuLabel.Name = "KosuLabel"
		Me.KosuLabel.Style = "text-align: center; vertical-align: middle"
		Me.KosuLabel.Text = "数量"
		Me.KosuLabel.Top = 0!
		Me.KosuLabel.Width = 0.4480317!
		'
		'UrkinLabel
		'
		Me.UrkinLabel.DataField = "HEAD_URKIN"
		Me.UrkinLabel.Height = 0.2755905!
		Me.UrkinLabel.HyperLink = Nothing
		Me.UrkinLabel.Left = 4.354331!
		Me.UrkinLabel.Name = "UrkinLabel"
		Me.UrkinLabel.Style = "text-align: center; vertical-align: middle"
		Me.UrkinLabel.Text = "御提供価格"
		Me.UrkinLabel.Top = 0!
		Me.UrkinLabel.Width = 0.7811017!
		'
		'UrkeiLabel
		'
		Me.UrkeiLabel.DataField = "HEAD_URKEI"
		Me.UrkeiLabel.Height = 0.2755905!
		Me.UrkeiLabel.HyperLink = Nothing
		Me.UrkeiLabel.Left = 5.135433!
		Me.UrkeiLabel.Name = "UrkeiLabel"
		Me.UrkeiLabel.Style = "text-align: center; vertical-align: middle"
		Me.UrkeiLabel.Text = "金額"
		Me.UrkeiLabel.Top = 0!
		Me.UrkeiLabel.Width = 0.7811017!
		'
		'Line1
		'
		Me.Line1.Height = 0!
		Me.Line1.Left = 0!
		Me.Line1.LineWeight = 1!
		Me.Line1.Name = "Line1"
		Me.Line1.Top = 0.2755906!
		Me.Line1.Width = 7.484252!
		Me.Line1.X1 = 0!
		Me.Line1.X2 = 7.484252!
		Me.Line1.Y1 = 0.2755906!
		Me.Line1.Y2 = 0.2755906!
		'
		'GroupFooter2
		'
		Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line5})
		Me.GroupFooter2.Height = 0.01181102!
		Me.GroupFooter2.KeepTogether = True
		Me.GroupFooter2.Name = "GroupFooter2"
		'
		'Line5
		'
		Me.Line5.Height = 0!
		Me.Line5.Left = 0!
		Me.Line5.LineWeight = 3!
		Me.Line5.Name = "Line5"
		Me.Line5.Top = 2.980232E-08!
		Me.Line5.Width = 7.48425!
		Me.Line5.X1 = 0!
		Me.Line5.X2 = 7.48425!
		Me.Line5.Y1 = 2.980232E-08!
		Me.Line5.Y2 = 2.980232E-08!
		'
		'WSReport
		'
		Me.MasterReport = False
		Me.PageSettings.DefaultPaperSize = False
		Me.PageSettings.Margins.Bottom = 0.3937008!
		Me.PageSettings.Margins.Left = 0.3937008!
		Me.PageSettings.Margins.Right = 0.3937008!
		Me.PageSettings.Margins.Top = 0.3937008!
		Me.PageSettings.PaperHeight = 11.69291!
		Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
		Me.PageSettings.PaperWidth = 8.267716!
		Me.PrintWidth = 7.484253!
		Me.Sections.Add(Me.PageHeader)
		Me.Sections.Add(Me.GroupHeader1)
		Me.Sections.Add(Me.GroupHeader2)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.GroupFooter2)
		Me.Sections.Add(Me.GroupFooter1)
		Me.Sections.Add(Me.PageFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-fam" &
            "ily: ""MS UI Gothic""; vertical-align: middle; font-size: 9pt; ddo-char-set: 128", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; font-family: ""MS UI Gothic""; ddo-char-set: 128", "He" &
            "ading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; font-style: inherit; font-family: ""MS UI Gothic""; dd" &
            "o-char-set: 128", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 128", "Heading3", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-fam" &
            "ily: ""MS UI Gothic""; font-size: 8pt; vertical-align: middle; ddo-char-set: 128", "Small"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-fam" &
            "ily: ""MS UI Gothic""; font-size: 16pt; vertical-align: middle; ddo-char-set: 128", "Large"))
		CType(Me.SyohnTextBox, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.HinbanTextBox, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KosuTextBox, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.UrkinTextBox, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.UrkeiTextBox, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.MemoTextBox, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtNAME, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Logo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TotalAmountLabel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TotalAmountTextBox, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TotalAmountLabel2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.HacyuDateLabel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.HacyuDateTextBox, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Comment1Label, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Comment1TextBox, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Comment2Label, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Comment2TextBox, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Comment3Label, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Comment3TextBox, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Comment4Label, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Comment4TextBox, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Comment5Label, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Comment5TextBox, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Comment6Label, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Comment6TextBox, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.StampHeadLabel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtNAME2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Bank, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.SubTotalTextBox, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TaxTextBox, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TotalTextBox, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.SubTotalLabel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TaxLabel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TotalLabel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.SignatureLabel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.SignatureLabel2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.MemoLabel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.SyohnLabel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.HinbanLabel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KosuLabel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.UrkinLabel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.UrkeiLabel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents txtNAME As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Logo As GrapeCity.ActiveReports.SectionReportModel.Picture
	Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TotalAmountLabel As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TotalAmountTextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TotalAmountLabel2 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents HacyuDateLabel As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents HacyuDateTextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Comment1Label As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Comment1TextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Comment2Label As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Comment2TextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Comment3Label As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Comment3TextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Comment4Label As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Comment4TextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Comment5Label As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Comment5TextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Comment6Label As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Comment6TextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Stamp1 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents Stamp2 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents StampHeadLabel As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents SyohnLabel As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents HinbanLabel As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents KosuLabel As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents UrkinLabel As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents UrkeiLabel As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents MemoLabel As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents SyohnTextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents HinbanTextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents KosuTextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents UrkinTextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents UrkeiTextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents MemoTextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents CrossSectionLine1 As GrapeCity.ActiveReports.SectionReportModel.CrossSectionLine
	Private WithEvents CrossSectionLine2 As GrapeCity.ActiveReports.SectionReportModel.CrossSectionLine
	Private WithEvents CrossSectionLine3 As GrapeCity.ActiveReports.SectionReportModel.CrossSectionLine
	Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents HacyuDateLine As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Comment1Line As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Comment2Line As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Comment3Line As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Comment4Line As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Comment5Line As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Comment6Line As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents CrossSectionBox1 As GrapeCity.ActiveReports.SectionReportModel.CrossSectionBox
	Private WithEvents SubTotalTextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TaxTextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TotalTextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents SubTotalLabel As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TaxLabel As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TotalLabel As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents CrossSectionLine4 As GrapeCity.ActiveReports.SectionReportModel.CrossSectionLine
	Private WithEvents CrossSectionLine5 As GrapeCity.ActiveReports.SectionReportModel.CrossSectionLine
	Private WithEvents TotalAmountShape As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents SignatureLabel As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents SignatureLabel2 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents SignatureLine As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents SignatureLine2 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents txtNAME2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Bank As GrapeCity.ActiveReports.SectionReportModel.Picture
End Class
