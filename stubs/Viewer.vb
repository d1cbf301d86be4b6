' Stand-in for GrapeCity ActiveReports' Windows viewer (not the real library): a toolbar above a
' scrolling view that paints every page of its Document.
Namespace GrapeCity.ActiveReports.Viewer.Win

    Public Class Viewer
        Inherits UserControl
        ''' <summary>
        ''' The toolbar's ToolStrip starts empty in this stub, unlike the real viewer, whose toolbar
        ''' comes with its standard print, page navigation and zoom buttons.
        ''' </summary>
        Public ReadOnly Property Toolbar As New ViewerToolbar()
        Public ReadOnly Property Sidebar As New ViewerSidebar()
        Public ReadOnly Property ReportViewer As New ReportViewer() With {.Dock = DockStyle.Fill}
        ''' <summary>
        ''' Setting CurrentPage here only stores the number and never scrolls the pages, unlike the
        ''' real viewer, where setting it moves the view to that page.
        ''' </summary>
        Public Property CurrentPage As Integer
        Public Property PreviewPages As Integer

        Public Sub New()
            Controls.Add(ReportViewer)
            Controls.Add(Toolbar.ToolStrip)
        End Sub

        Public Property Document As SectionDocument
            Get
                Return ReportViewer.Document
            End Get
            Set(value As SectionDocument)
                ReportViewer.Document = value
                ' Repaints the whole window, as the window's style changes on showing it do on Windows.
                FindForm()?.Invalidate()
            End Set
        End Property
    End Class

    Public Class ViewerToolbar
        Public ReadOnly Property ToolStrip As New ToolStrip() With {.Dock = DockStyle.Top}
    End Class

    Public Class ViewerSidebar
        Public Property Width As Integer
        Public ReadOnly Property ParametersPanel As New Control()
        Public ReadOnly Property SearchPanel As New Control()
        Public ReadOnly Property ThumbnailsPanel As New Control()
        Public ReadOnly Property TocPanel As New Control()
    End Class

    ''' <summary>Shows the pages one under another; a Zoom below 0 fits a whole page, above 0 is a scale.</summary>
    Public Class ReportViewer
        Inherits Panel
        Private Const Gap As Integer = 10
        Private _document As SectionDocument
        Private _zoom As Single

        Public Sub New()
            AutoScroll = True
            DoubleBuffered = True
            BackColor = SystemColors.AppWorkspace
            SetStyle(ControlStyles.Selectable, True)
        End Sub

        ''' <summary>Takes the focus, so that the mouse wheel scrolls the pages.</summary>
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
        End Sub

        Public Property Document As SectionDocument
            Get
                Return _document
            End Get
            Set(value As SectionDocument)
                _document = value
                Relayout()
            End Set
        End Property

        Public Property Zoom As Single
            Get
                Return _zoom
            End Get
            Set(value As Single)
                If value = _zoom Then Return
                _zoom = value
                Relayout()
            End Set
        End Property

        ''' <summary>Pixels per inch.</summary>
        Private Function Scale() As Single
            If _zoom > 0 Then Return _zoom * 96
            Dim page = _document.Pages(0)
            Return Math.Max(0.1F, Math.Min((ClientSize.Width - 2 * Gap) / page.Width, (ClientSize.Height - 2 * Gap) / page.Height))
        End Function

        Private Sub Relayout()
            If _document IsNot Nothing AndAlso _document.Pages.Count > 0 Then
                Dim s = Scale()
                AutoScrollMinSize = New Size(CInt(_document.Pages.Max(Function(p) p.Width) * s) + 2 * Gap,
                                             CInt(_document.Pages.Sum(Function(p) p.Height * s + Gap)) + Gap)
            End If
            Invalidate()
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            Relayout()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _document Is Nothing OrElse _document.Pages.Count = 0 Then Return
            Dim s = Scale()
            Dim y As Single = Gap + AutoScrollPosition.Y
            For Each page In _document.Pages
                Dim x = Math.Max(Gap, (ClientSize.Width - page.Width * s) / 2) + AutoScrollPosition.X
                If y < ClientSize.Height AndAlso y + page.Height * s > 0 Then
                    e.Graphics.FillRectangle(Brushes.White, x, y, page.Width * s, page.Height * s)
                    Dim state = e.Graphics.Save()
                    e.Graphics.TranslateTransform(x, y)
                    e.Graphics.ScaleTransform(s, s)
                    page.Draw(e.Graphics)
                    e.Graphics.Restore(state)
                End If
                y += page.Height * s + Gap
            Next
        End Sub
    End Class
End Namespace
