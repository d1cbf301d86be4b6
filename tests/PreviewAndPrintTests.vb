Imports UglyToad.PdfPig

Public Class PreviewAndPrintTests

    <Test>
    Public Sub PreviewShowsEveryReportsPagesInOrder()
        Dim pages As List(Of String) = Nothing
        Dim buttons As List(Of String) = Nothing
        Dim size As Size
        WhenPreviewed(Sub(f, viewer)
                          pages = viewer.Document.Pages.Select(AddressOf Text).ToList()
                          buttons = viewer.Toolbar.ToolStrip.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToList()
                          size = f.Size
                          Press(f, Keys.F1)
                      End Sub)
        ' Two reports of two pages each merge into four pages, so page index 2 is the first page
        ' of 請求書.
        Call New RptPrint(Reports(ReportType.納品書, ReportType.請求書)).Preview(0)
        Assert.That(pages.Count, [Is].EqualTo(4))
        Assert.That(pages(0), Does.Contain("納　品　書"))
        Assert.That(pages(2), Does.Contain("御　請　求　書"))
        ' The toolbar is expected to hold exactly two buttons, print and close, each labelled with
        ' its key.
        Assert.That(buttons, [Is].EqualTo({"F9 印刷", "F1 終了"}))
        ' The expected window size comes from the same screen helper, left at a resolution of 0.
        Dim screen As New cls画面.mcls画面()
        screen.sub画面Check()
        Assert.That(size, [Is].EqualTo(New Size(screen.PintFrmWidth, screen.PintFrmHeight)))
    End Sub

    <Test>
    Public Sub PrintKeyPresetsThePageRangeAndCancelKeepsThePreview()
        Dim dialogShown, stillOpen As Boolean
        Dim settings As Drawing.Printing.PrinterSettings = Nothing
        WhenPreviewed(Sub(f, viewer)
                          ' Armed before F9 so it closes the print dialog from within that
                          ' dialog's modal loop; closing it acts as a cancel, after which the
                          ' preview must still be visible.
                          WhenShown(Function(d) d IsNot f, Sub(d)
                                                               dialogShown = True
                                                               d.Close()
                                                           End Sub)
                          Press(f, Keys.F9)
                          stillOpen = f.Visible
                          settings = viewer.Document.Printer.PrinterSettings
                          Press(f, Keys.F1)
                      End Sub)
        Call New RptPrint(Reports(ReportType.受注確認書, ReportType.納品書)).Preview(0)
        Assert.That(dialogShown And stillOpen, [Is].True)
        Assert.That(settings.PrintRange, [Is].EqualTo(Drawing.Printing.PrintRange.SomePages))
        ' 受注確認書 and 納品書 have two pages each, so the preset range covers all four merged pages.
        Assert.That({settings.FromPage, settings.ToPage}, [Is].EqualTo({1, 4}))
    End Sub

    <Test>
    Public Sub PrintsOnTheNamedPrinterWithoutDialog()
        ' The test expects the printer named PDF to write its output as a new file in this folder.
        Dim folder = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        IO.Directory.CreateDirectory(folder)
        Dim before = IO.Directory.GetFiles(folder)
        Call New RptPrint(Reports(ReportType.納品書, ReportType.請求書)).Print("PDF")
        Dim started = Date.Now
        ' Polls every half second for a file absent before printing; until it exists or is
        ' complete, opening throws and the exception is swallowed for up to 60 seconds, while an
        ' AssertionException always passes through so a wrong page count fails at once.
        Do
            Threading.Thread.Sleep(500)
            Dim printed = IO.Directory.GetFiles(folder).Except(before).FirstOrDefault()
            Try
                Using pdf = PdfDocument.Open(printed)
                    Assert.That(pdf.NumberOfPages, [Is].EqualTo(4))
                    Return
                End Using
            Catch ex As Exception When Date.Now - started < TimeSpan.FromSeconds(60) AndAlso Not TypeOf ex Is AssertionException
            End Try
        Loop
    End Sub

    <Test>
    Public Sub BlankNonOrUnknownPrinterAsksFirst()
        ' A blank name, "NON" and an unknown printer must each bring up a dialog; the matcher
        ' accepts any visible form and closes it.
        For Each name In {"", "NON", "NoSuchPrinter"}
            Dim asked As Boolean
            WhenShown(Function(d) True, Sub(d)
                                            asked = True
                                            d.Close()
                                        End Sub)
            Call New RptPrint(Reports(ReportType.納品書)).Print(name)
            Assert.That(asked, [Is].True, name)
        Next
    End Sub

    <Test>
    Public Sub ExportsTheMergedReportsAsOnePdf()
        Dim file = IO.Path.Combine(TestContext.CurrentContext.WorkDirectory, "out.pdf")
        ' PrintToPdf is expected to write the merged reports into this single file.
        Call New RptPrint(Reports(ReportType.納品書, ReportType.請求書)).PrintToPdf(file)
        Using pdf = PdfDocument.Open(file)
            Dim pages = pdf.GetPages().Select(Function(p) p.Text).ToList()
            Assert.That(pages.Count, [Is].EqualTo(4))
            Assert.That(pages(0), Does.Contain("納　品　書").And.Contain("サンプル商事 株式会社 御中").And.Contain("DA9A01"))
            ' The total 26323 is expected as a yen amount with a trailing minus sign.
            Assert.That(pages(2), Does.Contain("御　請　求　書").And.Contain("¥26,323-"))
        End Using
    End Sub
End Class
