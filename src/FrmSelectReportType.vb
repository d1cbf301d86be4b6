''' <summary>印刷する報告書類を選択するフォーム</summary>
Public Class FrmSelectReportType

    ''' <summary>
    ''' Filled only by Ok, so it stays empty until print is confirmed and after a cancel.
    ''' </summary>
    Private _selectedReportType As New List(Of ReportType)
    Public ReadOnly Property SelectedReportType As IEnumerable(Of ReportType)
        Get
            Return Me._selectedReportType
        End Get
    End Property

    ''' <summary>
    ''' Holds the date box text with its slashes removed and parsed as an integer, so "1234/56/78"
    ''' becomes 12345678. It is 0 if that text does not parse.
    ''' </summary>
    Private _selectedPrintDate As Integer
    Public ReadOnly Property SelectedPrintDate As Integer
        Get
            Return Me._selectedPrintDate
        End Get
    End Property

    Public Sub New()
        ' With no options the panel gets no checkboxes, and a print date of 0 hides the date box.
        Me.New(New ReportType() {}, 0)
    End Sub
    ''' <summary>
    ''' 印刷オプション選択用フォームコンストラクタ
    ''' </summary>
    ''' <param name="options">印刷するオプション一覧</param>
    Public Sub New(options As IEnumerable(Of ReportType))
        Me.New(options, 0)
    End Sub
    ''' <summary>
    ''' 印刷オプション選択用フォームコンストラクタ
    ''' </summary>
    ''' <param name="options">印刷するオプション一覧</param>
    Public Sub New(options As IEnumerable(Of ReportType), printDate As Integer)
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        For Each op In options.Select(Function(x, i) New With {.Idx = i, .Elem = x})
            ' The option's position becomes the TabIndex, so tab order follows the order of
            ' options.
            Dim cb = CreateCheckBox([Enum].GetName(GetType(ReportType), op.Elem), op.Idx)
            ' Ok reads the enum value back from Tag to build SelectedReportType.
            cb.Tag = op.Elem
            Me.FlowLayoutPanel1.Controls.Add(cb)
        Next
        If printDate > 0 Then
            Me.txtDate.Visible = True
            ' The custom format pads to eight digits and inserts slashes, so 12345678 shows as
            ' "1234/56/78".
            Me.txtDate.Text = printDate.ToString("0000/00/00")
            Me.txtDate.NnsDefault = printDate.ToString("0000/00/00")
        Else
            Me.txtDate.Visible = False
            ' The box is still filled with today's date while hidden, so Ok parses today into
            ' SelectedPrintDate.
            Me.txtDate.Text = Today.ToString("yyyy/MM/dd")
        End If
    End Sub

    'Shownイベントが発生するときは、最後に起動されたときと異なり
    'コントロールにフォーカスがない
    Protected Overrides Sub OnShown(ByVal e As EventArgs)
        MyBase.OnShown(e)
        ' The first control is the checkbox for the first option. With no options, nothing gets
        ' focus.
        Dim checkbox As Control = Me.FlowLayoutPanel1.Controls.Cast(Of Control)() _
                                                              .FirstOrDefault()
        If checkbox IsNot Nothing Then
            checkbox.Focus()
        End If
    End Sub

    'フォーム(コントロールにフォーカスがない場合)でキーが押された時
    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        Select Case e.KeyCode
            Case Keys.F1   '中止ボタン
                Cancel()
            Case Keys.F12  '印刷ボタン
                ' Moving focus to the button raises the date box's Leave and Validating events
                ' before NnsErrValue is read.
                Me.cmdSelect.Focus()
                If Not Me.txtDate.NnsErrValue Then
                    Ok()
                End If
            Case Keys.Up, Keys.Down, Keys.Enter
                ' Down and Enter move forward and Up moves back. Focus wraps around at either end.
                Me.SelectNextControl(Me.ActiveControl, e.KeyCode <> Keys.Up, True, True, True)
                e.SuppressKeyPress = True
                e.Handled = True
            Case Else
                MyBase.OnKeyDown(e)
        End Select
    End Sub
    ''' <summary>中止ボタン</summary>
    Private Sub cmdExit_Click(sender As System.Object, e As System.EventArgs) Handles cmdExit.Click
        Cancel()
    End Sub
    ''' <summary>印刷ボタン</summary>
    Private Sub cmdSelect_Click(sender As Object, e As EventArgs) Handles cmdSelect.Click
        Ok()
    End Sub
    ''' <summary>中止</summary>
    Private Sub Cancel()
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>決定</summary>
    Private Sub Ok()
        ' TryParse's result is ignored. On failure it leaves _selectedPrintDate at 0.
        Int32.TryParse(Me.txtDate.Text.Replace("/", String.Empty), Me._selectedPrintDate)
        ' Controls that are not checkboxes fall to False and are skipped.
        Dim selected = From ctrl In Me.FlowLayoutPanel1.Controls.Cast(Of Control)()
                       Where If(TryCast(ctrl, CheckBox)?.Checked, False)
                       Select CType(ctrl.Tag, ReportType)
        Me._selectedReportType = selected.ToList()
        ' Confirming with every box unchecked is reported as Cancel, not as an empty OK.
        If Me._selectedReportType.Count = 0 Then
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Else
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
        Me.Close()
    End Sub
    ''' <summary>チェックボックスの生成</summary>
    Private Function CreateCheckBox(name As String, tabIndex As Integer) As CheckBox
        Dim checkbox As New CheckBox()
        checkbox.Name = "cb" & name
        checkbox.Font = New Font("ＭＳ ゴシック", 12, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        checkbox.TabIndex = tabIndex
        checkbox.Text = name
        checkbox.UseVisualStyleBackColor = True
        ' Every option starts checked, so printing at once selects them all.
        checkbox.Checked = True
        checkbox.AutoSize = True
        ' The Enter and Leave handlers together highlight only the checkbox that has focus.
        AddHandler checkbox.Enter, AddressOf CheckBox_Enter
        AddHandler checkbox.Leave, AddressOf CheckBox_Leave
        Return checkbox
    End Function

    Private Sub CheckBox_Enter(sender As Object, e As EventArgs)
        Dim checkbox = TryCast(sender, CheckBox)
        If checkbox IsNot Nothing Then
            checkbox.BackColor = SystemColors.Highlight
            checkbox.ForeColor = SystemColors.HighlightText
        End If
    End Sub

    Private Sub CheckBox_Leave(sender As Object, e As EventArgs)
        Dim checkbox = TryCast(sender, CheckBox)
        If checkbox IsNot Nothing Then
            checkbox.BackColor = Color.Transparent
            checkbox.ForeColor = SystemColors.ControlText
        End If
    End Sub

    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        ' Enter is swallowed here because OnKeyDown already uses it to move focus.
        If (e.KeyChar = ChrW(Keys.Enter)) Then
            e.Handled = True
        End If
        MyBase.OnKeyPress(e)
    End Sub

End Class
