''' <summary>
''' Runs the whole program through Mod受注書類印刷WS_Main.main, answering the selection dialog and the
''' preview with timers armed beforehand. One test confirms the dialog and checks the merged
''' preview; the other checks that aborting, or confirming with nothing ticked, never opens
''' mFrmRptPrint.
''' </summary>
Public Class MainTests

    <Test>
    Public Sub StartPreviewsTheTickedDocuments()
        Dim pages As List(Of String) = Nothing
        WhenShown(Of FrmSelectReportType)(Sub(f)
                                              f.txtDate.Text = "2016/10/04"
                                              Press(f, Keys.F12)
                                          End Sub)
        WhenPreviewed(Sub(f, viewer)
                          pages = viewer.Document.Pages.Select(AddressOf Text).ToList()
                          Press(f, Keys.F1)
                      End Sub)
        Mod受注書類印刷WS_Main.main()
        ' Twenty pages fits two pages per report for the ten types the dialog ticks by default,
        ' ending with 請求明細書控.
        Assert.That(pages.Count, [Is].EqualTo(20))
        Assert.That(pages(0), Does.Contain("受　注　御　確　認　書").And.Contain("SOHN_17|1|9259|9,259").And.Contain("2016年 10月 04日"))
        Assert.That(pages(1), Does.Contain("24,374|1,949|26,323"))
        Assert.That(pages(19), Does.Contain("御　請　求　明　細　書【控】"))
    End Sub

    <Test>
    Public Sub AbortOrNothingTickedEndsWithoutPreview()
        Dim untick As Action(Of FrmSelectReportType) = Sub(f)
                                                           For Each box In f.FlowLayoutPanel1.Controls.OfType(Of CheckBox)()
                                                               box.Checked = False
                                                           Next
                                                           Press(f, Keys.F12)
                                                       End Sub
        ' Two answers are tried in turn: F1 to abort, and unticking every box before F12.
        For Each answer In {Sub(f As FrmSelectReportType) Press(f, Keys.F1), untick}
            Dim previewed As Boolean
            WhenShown(answer)
            ' Using disposes this watch timer once main returns, so a watcher that never fired
            ' cannot close a form in the next pass or test.
            Using watch = WhenShown(Of mFrmRptPrint)(Sub(f)
                                                         previewed = True
                                                         f.Close()
                                                     End Sub)
                Mod受注書類印刷WS_Main.main()
            End Using
            Assert.That(previewed, [Is].False)
        Next
    End Sub
End Class
