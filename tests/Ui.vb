Imports GrapeCity.ActiveReports

''' <summary>Drives the program's windows from a timer while a modal window runs its message loop.</summary>
Friend Module Ui
    ''' <summary>Calls act once on the first visible open form that matches, within 60 seconds.</summary>
    Friend Function WhenShown(match As Func(Of Form, Boolean), act As Action(Of Form)) As Timer
        Dim timer As New Timer() With {.Interval = 200}
        Dim started = Date.Now
        AddHandler timer.Tick,
            Sub()
                Dim form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso match(f))
                If form Is Nothing AndAlso Date.Now - started < TimeSpan.FromSeconds(60) Then Return
                timer.Dispose()
                If form IsNot Nothing Then act(form)
            End Sub
        timer.Start()
        Return timer
    End Function

    Friend Function WhenShown(Of T As Form)(act As Action(Of T)) As Timer
        Return WhenShown(Function(f) TypeOf f Is T, Sub(f) act(DirectCast(f, T)))
    End Function

    ''' <summary>Calls act on a preview once its viewer holds the merged document.</summary>
    Friend Function WhenPreviewed(act As Action(Of mFrmRptPrint, Viewer.Win.Viewer)) As Timer
        Return WhenShown(Function(f) TypeOf f Is mFrmRptPrint AndAlso ViewerOf(f).Document IsNot Nothing,
                         Sub(f) act(DirectCast(f, mFrmRptPrint), ViewerOf(f)))
    End Function

    Friend Function ViewerOf(form As Form) As Viewer.Win.Viewer
        Return form.Controls.OfType(Of Viewer.Win.Viewer)().First()
    End Function

    Friend Function Reports(ParamArray types As ReportType()) As List(Of WSReport)
        Dim factory As New ReportFactory()
        Return types.Select(Function(t)
                                Dim report = factory.Create(t)
                                report.DataSource = OrderLines()
                                Return report
                            End Function).ToList()
    End Function

    ''' <summary>A key pressed on the form, through its own key handler.</summary>
    Friend Sub Press(form As Form, key As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {New KeyEventArgs(key)})
    End Sub

    ''' <summary>Main's order shape: ten item rows on PAGE 0, three item rows and three total rows on PAGE 1.</summary>
    Friend Function OrderLines(Optional seq As Integer = 322, Optional firstPageRows As Integer = 10) As List(Of ReportModel)
        Dim rows As New List(Of ReportModel)()
        For i = 0 To firstPageRows + 2
            rows.Add(New ReportModel(20161003, 1, seq, If(i < firstPageRows, 0, 1), "123-4567", "福岡県福岡市博多区", "サンプル商事 株式会社", "0",
                                     " ", " ", " ", " ", " ", " ", "商品" & i, If(i = 2, "DA9A01", "SOHN_17"), "1", "9259", "9259", " ", 24374, 1949, 26323))
        Next
        For i = 1 To 3
            rows.Add(New ReportModel(20161003, 1, seq, 1, 24374, 1949, 26323))
        Next
        Return rows
    End Function

    Friend Function RunReport(type As ReportType, rows As List(Of ReportModel), Optional printDate As Integer = 0) As SectionDocument
        Dim report = New ReportFactory("支払い条件", "案件名", "納入場所", "納品日", "送料", "担当者").Create(type)
        report.DataSource = rows
        report.PrintDate = printDate
        report.Run(False)
        Return report.Document
    End Function

    ''' <summary>The text lines of a page, each with its top edge in inches.</summary>
    Friend Function Texts(page As Page) As List(Of Tuple(Of String, Single))
        Return page.Items.OfType(Of TextItem)().SelectMany(Function(t) t.Lines).Select(Function(l) Tuple.Create(l.Item1, l.Item2.Top)).ToList()
    End Function

    Friend Function Text(page As Page) As String
        Return String.Join("|", Texts(page).Select(Function(t) t.Item1))
    End Function
End Module
