''' <summary>
''' Tests FrmSelectReportType from inside its own modal loop: each test arms a WhenShown timer
''' before calling ShowDialog, the timer's lambda then presses keys or edits controls on the open
''' dialog, and the asserts after ShowDialog returns check the DialogResult and the dialog's
''' Selected properties. In these tests F12 confirms, F1 aborts, and the arrow keys and Enter move
''' the focus between check boxes.
''' </summary>
Public Class DialogTests

    ''' <summary>
    ''' Listed in the order the dialog is expected to lay out its check boxes, since the test
    ''' compares the box texts with this array item by item.
    ''' </summary>
    Private Shared ReadOnly Ten As ReportType() = {ReportType.受注確認書, ReportType.出荷指示書, ReportType.出荷指示書控, ReportType.納品書, ReportType.納品書控,
                                                    ReportType.受領書, ReportType.請求書, ReportType.請求書控, ReportType.請求明細書, ReportType.請求明細書控}

    <Test>
    Public Sub ChoosesTickedTypesInOrder()
        Dim dialog As New FrmSelectReportType(Ten)
        Dim boxes As List(Of CheckBox) = Nothing
        ' Records the focused box's text after each move: the first box, then Up from the first
        ' wraps to the last box, then Down wraps back to the first and Enter moves on to the
        ' second, giving 受注確認書, 請求明細書控, 出荷指示書.
        Dim moves As New List(Of String)()
        WhenShown(Of FrmSelectReportType)(
            Sub(f)
                ' The boxes are read while the form is open; all of them start ticked, as the
                ' expected selection below is all ten types minus the one unticked here.
                boxes = f.FlowLayoutPanel1.Controls.OfType(Of CheckBox)().ToList()
                moves.Add(f.ActiveControl.Text)
                Press(f, Keys.Up)
                moves.Add(f.ActiveControl.Text)
                Press(f, Keys.Down)
                Press(f, Keys.Enter)
                moves.Add(f.ActiveControl.Text)
                ' Unticking the second box should leave the other nine selected, still in their
                ' listed order.
                boxes(1).Checked = False
                Press(f, Keys.F12)
            End Sub)
        Assert.That(dialog.ShowDialog(), [Is].EqualTo(DialogResult.OK))
        Assert.That(boxes.Select(Function(b) b.Text), [Is].EqualTo(Ten.Select(Function(t) t.ToString())))
        Assert.That(moves, [Is].EqualTo({"受注確認書", "請求明細書控", "出荷指示書"}))
        Assert.That(dialog.SelectedReportType, [Is].EqualTo(Ten.Where(Function(t) t <> ReportType.出荷指示書)))
        ' With no print date given to the constructor, the date defaults to today as a yyyyMMdd
        ' integer, so a run on 2016-10-04 expects 20161004.
        Assert.That(dialog.SelectedPrintDate, [Is].EqualTo(CInt(Today.ToString("yyyyMMdd"))))
    End Sub

    <Test>
    Public Sub AbortAndEmptySelectionCancel()
        Dim dialog As New FrmSelectReportType(Ten)
        WhenShown(Of FrmSelectReportType)(Sub(f) Press(f, Keys.F1))
        Assert.That(dialog.ShowDialog(), [Is].EqualTo(DialogResult.Cancel))
        dialog = New FrmSelectReportType(Ten)
        WhenShown(Of FrmSelectReportType)(
            Sub(f)
                For Each box In f.FlowLayoutPanel1.Controls.OfType(Of CheckBox)()
                    box.Checked = False
                Next
                ' Confirming with nothing ticked still ends in Cancel, and SelectedReportType must
                ' then be an empty sequence rather than Nothing.
                f.cmdSelect.PerformClick()
            End Sub)
        Assert.That(dialog.ShowDialog(), [Is].EqualTo(DialogResult.Cancel))
        Assert.That(dialog.SelectedReportType, [Is].Empty)
    End Sub

    <Test>
    Public Sub GoodPrintDateIsShownAndReturned()
        ' The integer 20161004 passed here is expected to appear in the date box as "2016/10/04",
        ' and the typed "2016/11/30" comes back as 20161130.
        Dim dialog As New FrmSelectReportType({ReportType.納品書, ReportType.請求書}, 20161004)
        Dim shown As String = Nothing
        WhenShown(Of FrmSelectReportType)(
            Sub(f)
                shown = f.txtDate.Text
                f.txtDate.Focus()
                f.txtDate.Text = "2016/11/30"
                Press(f, Keys.F12)
            End Sub)
        Assert.That(dialog.ShowDialog(), [Is].EqualTo(DialogResult.OK))
        Assert.That(shown, [Is].EqualTo("2016/10/04"))
        Assert.That(dialog.SelectedPrintDate, [Is].EqualTo(20161130))
    End Sub

    <Test>
    Public Sub WrongPrintDateShowsMessageAndDoesNotConfirm()
        Dim dialog As New FrmSelectReportType({ReportType.納品書, ReportType.請求書}, 20161004)
        Dim message As String = Nothing
        Dim stillOpen As Boolean
        WhenShown(Of FrmSelectReportType)(
            Sub(f)
                f.txtDate.Focus()
                f.txtDate.Text = "2016/13/45"
                ' Armed before F12 so it fires inside the message box's own modal loop; it matches
                ' any visible form other than the dialog, and reads the message text through the
                ' box's non-public string fields joined with "|".
                WhenShown(Function(m) m IsNot f, Sub(m)
                                                     message = String.Join("|", m.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Select(Function(x) x.GetValue(m)).OfType(Of String)())
                                                     m.Close()
                                                 End Sub)
                Press(f, Keys.F12)
                ' Press returns only after the message box is closed, so Visible at this point
                ' shows the dialog stayed open after the rejected date.
                stillOpen = f.Visible
                Press(f, Keys.F1)
            End Sub)
        Assert.That(dialog.ShowDialog(), [Is].EqualTo(DialogResult.Cancel))
        Assert.That(stillOpen, [Is].True)
        Assert.That(dialog.txtDate.NnsErrValue, [Is].True)
        Assert.That(message, Does.Contain("入力の日付が正しくありません"))
    End Sub
End Class
