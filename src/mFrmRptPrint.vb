' Shows a set of ActiveReports section reports as one merged preview and lets the user print it or
' close it. After load, a background thread invokes back onto the viewer's thread, which runs the
' reports and joins their pages. Each invalidation resizes the form and viewer from Resolution,
' and once the form is shown, print and exit buttons are added to the viewer toolbar. F9 and the
' print button share subPRINT_Go; F1 and the exit button both close the form.
Imports GrapeCity.ActiveReports

Public Class mFrmRptPrint
#Region "プロパティ"
    Public Property Reports As IEnumerable(Of SectionReport)

    '画面解像度（俺のPC → 1440 ／ 会社のデスクトップ → 1920）
    Public Property Resolution As Integer

#End Region

#Region "コントロール変数エリア"
    Protected WithEvents btn1 As New ToolStripButton("F1 終了")
    Protected WithEvents btn2 As New ToolStripButton("F9 印刷")
#End Region

#Region "コンストラクタ"
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.Text = ""                    'タイトルバー
        Me.SizeGripStyle = Windows.Forms.SizeGripStyle.Hide
        ' Lets OnKeyDown see F1 and F9 even while the viewer has focus.
        Me.KeyPreview = True            'キーイベント
    End Sub
#End Region

#Region "リサイズの制限"
    ''' <summary>
    ''' Runs on every invalidation, not just once, so the size and zoom are reapplied on each
    ''' repaint. A PintStartPosition other than 0 or 1 leaves the start position unchanged.
    ''' </summary>
    Protected Overrides Sub OnInvalidated(ByVal e As System.Windows.Forms.InvalidateEventArgs)
        Dim pobj As New cls画面.mcls画面

        pobj.Pint画面解像度 = Resolution            '画面解像度
        pobj.sub画面Check()

        Select Case pobj.PintStartPosition
            Case 0                      '中央
                Me.StartPosition = FormStartPosition.CenterScreen
            Case 1
                Me.StartPosition = FormStartPosition.Manual
                Me.Location = New Point(0, 0)
        End Select

        Me.Size = New Size(pobj.PintFrmWidth, pobj.PintFrmHeight)
        Viewer1.Height = pobj.PintVewHeight
        Viewer1.Width = pobj.PintVewWidth

        Viewer1.ReportViewer.Zoom = -2

        pobj = Nothing
        MyBase.OnInvalidated(e)
    End Sub
#End Region

#Region "フォームロード"
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)

        ' The thread only calls Invoke, so the report build itself runs on the viewer's UI thread,
        ' after OnLoad returns; the background thread blocks until the build finishes.
        Dim thread As New System.Threading.Thread(AddressOf Thread1)
        thread.IsBackground = True
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
    End Sub
#End Region

#Region "フォーム表示"
    Protected Overrides Sub OnShown(e As EventArgs)
        MyBase.OnShown(e)

        With Me
            .StartPosition = FormStartPosition.CenterScreen '画面中央表示
            .MaximizeBox = False                            '最大化ボタン
            .MinimizeBox = False                            '最小化ボタン
            .FormBorderStyle = FormBorderStyle.Fixed3D      'サイズ変更（なし）
            .BringToFront()                                 '最前面表示
        End With

        AddToolbarButton()          '印刷ボタン追加
    End Sub
#End Region

#Region "Keyイベント"
    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        MyBase.OnKeyDown(e)
        If e.KeyCode = Keys.F1 Then
            Me.Close()
        ElseIf e.KeyCode = Keys.F9 Then
            Call subPRINT_Go()
        End If
    End Sub
#End Region

#Region "Thread1"
    Protected Sub Thread1()
        Viewer1.Invoke(New CreatereportDelegate(AddressOf subCreateRun))
    End Sub
#End Region

#Region "subCreateRun"
    Protected Sub subCreateRun()

        If Reports Is Nothing Then
            Exit Sub
        End If

        Dim combin As SectionReport = Nothing

        '複数レポート対応 Pages 部分に合体
        For Each rpt As SectionReport In Reports
            If combin Is Nothing Then
                combin = rpt
                combin.Run(False)
            Else
                rpt.Run(False)
                combin.Document.Pages.AddRange(rpt.Document.Pages)
            End If
        Next
        Me.Viewer1.Document = combin.Document
    End Sub
#End Region

#Region "ツールバーボタン追加"
    ''' <summary>
    ''' Print is added before exit, so F9 comes ahead of F1 on the toolbar; the method is
    ''' overridable so that derived forms can change the buttons.
    ''' </summary>
    Protected Overridable Sub AddToolbarButton()
        Dim toolStrip As ToolStrip = Viewer1.Toolbar.ToolStrip

        toolStrip.Items.Add(btn2)
        toolStrip.Items.Add(btn1)
    End Sub
#End Region

#Region "F9 印刷 ボタン クリック"
    Private Sub btn2_Click(sender As Object, e As EventArgs) Handles btn2.Click
        Call subPRINT_Go()
    End Sub
#End Region

#Region "F1 終了 ボタン クリック"
    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        Me.Close()
    End Sub
#End Region

#Region "印刷処理"
    Protected Sub subPRINT_Go()
        Me.Refresh()

        Dim prtDialog As New System.Windows.Forms.PrintDialog

        prtDialog.Document = Viewer1.Document.Printer
        prtDialog.AllowPrintToFile = False

        ' A multi-page document opens the dialog with the range preset to the whole document, for
        ' example 1 to 5 for five pages; a single page keeps the dialog's default range.
        If Viewer1.Document.Pages.Count > 1 Then
            prtDialog.AllowSomePages = True                                   ' ページ指定
            prtDialog.PrinterSettings.PrintRange = Printing.PrintRange.SomePages
            prtDialog.PrinterSettings.FromPage = 1
            prtDialog.PrinterSettings.ToPage = Viewer1.Document.Pages.Count
        End If

        ' Only a confirmed dialog prints the document and then closes the form; cancelling leaves
        ' the preview open.
        If prtDialog.ShowDialog() = DialogResult.OK Then

            Me.Cursor = Cursors.WaitCursor
            Me.Refresh()
            GrapeCity.ActiveReports.PrintExtension.Print(Viewer1.Document, False, False, False)
            Me.Cursor = Cursors.Default

            prtDialog = Nothing
            '--------------------------------------------------------------------------------
            '           画面を閉じる
            '--------------------------------------------------------------------------------
            Me.Close()
        End If

        prtDialog = Nothing

    End Sub
#End Region

#Region "デリゲート"
    Protected Delegate Sub CreatereportDelegate()
#End Region

End Class
