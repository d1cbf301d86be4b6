Imports GrapeCity.ActiveReports

Public Class ReportTests

    <Test>
    Public Sub FactoryGivesEachTypeItsFormatAndHeadComments()
        ' Indexed by the enum value below, so this order must follow ReportType's declaration
        ' order; it has eleven entries, including 受注承認書, which the dialog does not list.
        Dim expected = {GetType(Format受注確認書), GetType(Format出荷指示書), GetType(Format出荷指示書控), GetType(Format納品書),
                        GetType(Format納品書控), GetType(Format受領書), GetType(Format請求書), GetType(Format請求書控),
                        GetType(Format請求明細書), GetType(Format請求明細書控), GetType(Format受注承認書)}
        ' Six plain strings are enough to build the factory; the second factory instead takes a
        ' ClsJYTZM whose six comment titles must land in HeadComment1 to HeadComment6 in that
        ' order.
        Dim factory As New ReportFactory("a", "b", "c", "d", "e", "f")
        For Each type As ReportType In [Enum].GetValues(GetType(ReportType))
            Assert.That(factory.Create(type).ReportForm, [Is].TypeOf(expected(type)))
        Next
        Dim report = New ReportFactory(New clsJYTZM.ClsJYTZM() With {.CommentTitle1 = "1", .CommentTitle2 = "2", .CommentTitle3 = "3",
                                                                    .CommentTitle4 = "4", .CommentTitle5 = "5", .CommentTitle6 = "6"}).Create(ReportType.納品書)
        Assert.That({report.HeadComment1, report.HeadComment2, report.HeadComment3, report.HeadComment4, report.HeadComment5, report.HeadComment6},
                    [Is].EqualTo({"1", "2", "3", "4", "5", "6"}))
    End Sub

    <Test>
    Public Sub OrderConfirmationLaysOutHeaderRowsAndTotals()
        ' OrderLines puts ten item rows on PAGE 0 and three item rows plus three total rows on
        ' PAGE 1, hence two pages.
        Dim document = RunReport(ReportType.受注確認書, OrderLines())
        Assert.That(document.Pages.Count, [Is].EqualTo(2))
        Dim first = Text(document.Pages(0))
        ' Text joins a page's lines with "|", so "|322|1|" checks that the order number 322 and
        ' page number 1 stand as neighbouring lines, and "商品0|SOHN_17|1|9259|9,259" checks the
        ' first row with its amount formatted with a comma.
        For Each part In {"受　注　御　確　認　書", Today.ToString("yyyy年 MM月 dd日"), "|322|1|", "123-4567", "福岡県福岡市博多区",
                          "サンプル商事 株式会社 御中", "下記確認頂ければ", "御発注金額", "26,323", "支払い条件:", "担当者:",
                          "商品名", "商品コード", "商品0|SOHN_17|1|9259|9,259", "DA9A01", "(様式－販売①)"}
            Assert.That(first, Does.Contain(part))
        Next
        ' The totals appear only on the order's last page.
        Assert.That(first, Does.Not.Contain("小計"))
        Assert.That(first, Does.Not.Contain("発注書日付"))
        Dim second = Text(document.Pages(1))
        Assert.That(second, Does.Contain("|322|2|"))
        Assert.That(second, Does.Contain("商品12|SOHN_17"))
        Assert.That(second, Does.Contain("小計|消費税|合計"))
        ' 24374 + 1949 = 26323: subtotal, tax and total in that order.
        Assert.That(second, Does.Contain("24,374|1,949|26,323"))
        Assert.That(second, Does.EndWith("(様式－販売①)"))
    End Sub

    <Test>
    Public Sub PrintDateReplacesToday()
        ' A print date of 20161004 must replace today in the heading date.
        Assert.That(Text(RunReport(ReportType.納品書, OrderLines(), 20161004).Pages(0)), Does.Contain("2016年 10月 04日"))
    End Sub

    <Test>
    Public Sub FormatClassesShowAndHideTheirParts()
        Dim receipt = RunReport(ReportType.受領書, OrderLines())
        ' 受領書 keeps the totals off its last page even though the data has total rows.
        Assert.That(Text(receipt.Pages(1)), Does.Not.Contain("小計").And.Not.Contain("24,374").And.Contain("(様式－販売⑥)"))
        Assert.That(Text(RunReport(ReportType.請求書, OrderLines()).Pages(0)), Does.Contain("発注書日付:").And.Contain("御請求金額"))
        ' 納品書 hides the order date and comments 1, 4 and 5: comment 2 takes the first row, comment 3 the next.
        Dim confirmation = Texts(RunReport(ReportType.受注確認書, OrderLines()).Pages(0))
        Dim delivery = Texts(RunReport(ReportType.納品書, OrderLines()).Pages(0))
        ' Gives the top edge in inches of the first line with that label; tops are compared within
        ' 0.001 inch.
        Dim top = Function(lines As List(Of Tuple(Of String, Single)), label As String) lines.First(Function(l) l.Item1 = label).Item2
        Assert.That(top(delivery, "案件名:"), [Is].EqualTo(top(confirmation, "支払い条件:")).Within(0.001))
        Assert.That(top(delivery, "納入場所:"), [Is].EqualTo(top(confirmation, "案件名:")).Within(0.001))
        Assert.That(delivery.Any(Function(l) l.Item1 = "支払い条件:" OrElse l.Item1 = "納品日:"), [Is].False)
    End Sub

    <Test>
    Public Sub PagesBreakPerOrderPageValueAndOverflow()
        ' Thirty PAGE 0 rows overflow the first page; the order header repeats; a second order starts anew.
        Dim rows = OrderLines(322, 30)
        rows.AddRange(OrderLines(323))
        Dim pages = RunReport(ReportType.受注確認書, rows).Pages.Select(AddressOf Text).ToList()
        ' Five pages: order 322 fills two pages with its thirty PAGE 0 rows (商品29 lands on the
        ' second) and one more with its PAGE 1 rows and totals, then order 323 takes two.
        Assert.That(pages.Count, [Is].EqualTo(5))
        Assert.That(pages.Select(Function(p) p.Contains("受　注　御　確　認　書")), Has.All.True)
        Assert.That(pages(1), Does.Contain("|322|2|").And.Contain("商品29"))
        Assert.That(pages(2), Does.Contain("|322|3|").And.Contain("小計"))
        Assert.That(pages(3), Does.Contain("|323|1|").And.Not.Contain("小計"))
        Assert.That(pages(4), Does.Contain("|323|2|").And.Contain("小計"))
    End Sub
End Class
