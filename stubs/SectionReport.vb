' Stand-in for GrapeCity ActiveReports' SectionReport (not the real library): Run binds the report's
' sections to its DataSource rows, groups them, breaks pages and leaves the pages in Document.
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace GrapeCity.ActiveReports

    Public Class SectionReport
        Inherits Component
        Implements ISupportInitialize

        Public Event DataInitialize As EventHandler
        Public Property DataSource As Object
        Public Property MasterReport As Boolean
        Public Property PrintWidth As Single
        Public Property Document As New SectionDocument()
        Public ReadOnly Property PageSettings As New PageSettings()
        Public ReadOnly Property Sections As New List(Of Section)()
        Public ReadOnly Property StyleSheet As New List(Of DDCssLib.StyleSheetRule)()
        Public ReadOnly Property Fields As New FieldCollection()

        Private _headers As List(Of GroupHeader)
        Private _footers As List(Of GroupFooter)
        Private _groupRows As Object()
        Private _groupFirstPage As Integer()
        Private _openGroups As Integer
        Private _page As Page
        Private _y As Single
        Private _row As Object
        Private _placed As Boolean
        Private _hasBody As Boolean
        Private _breakPending As Boolean
        Private ReadOnly _crossTops As New Dictionary(Of CrossSectionControl, Single)()

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Lays the report out anew into a fresh Document.</summary>
        Public Sub Run(syncDocument As Boolean)
            Document = New SectionDocument()
            Fields.Clear()
            RaiseEvent DataInitialize(Me, EventArgs.Empty)
            _headers = Sections.OfType(Of GroupHeader)().ToList()
            _footers = Sections.OfType(Of GroupFooter)().Reverse().ToList()
            Dim keys(_headers.Count - 1) As String
            _groupRows = New Object(_headers.Count - 1) {}
            _groupFirstPage = New Integer(_headers.Count - 1) {}
            _openGroups = 0
            _page = Nothing
            _breakPending = False
            _crossTops.Clear()

            Dim previous As Object = Nothing
            For Each row In If(TryCast(DataSource, IEnumerable), New Object() {})
                Dim rowKeys = _headers.Select(Function(h) Convert.ToString(Evaluate(h.DataField, row))).ToArray()
                Dim level = 0
                While previous IsNot Nothing AndAlso level < _headers.Count AndAlso keys(level) = rowKeys(level)
                    level += 1
                End While
                If previous IsNot Nothing Then CloseGroups(level, previous)
                For i = level To _headers.Count - 1
                    keys(i) = rowKeys(i)
                    _groupRows(i) = row
                    _openGroups = i
                    Print(_headers(i), row, i)
                    _openGroups = i + 1
                Next
                Print(Sections.OfType(Of Detail)().FirstOrDefault(), row)
                previous = row
            Next
            If previous IsNot Nothing Then CloseGroups(0, previous)
            If _page IsNot Nothing Then FinishPage()
        End Sub

        Private Sub CloseGroups(level As Integer, row As Object)
            For i = _headers.Count - 1 To level Step -1
                If i < _footers.Count Then Print(_footers(i), row)
                _openGroups = i
            Next
        End Sub

        Private ReadOnly Property BodyBottom As Single
            Get
                Dim footer = Sections.OfType(Of PageFooter)().FirstOrDefault()
                Return PageSettings.PaperHeight - PageSettings.Margins.Bottom - If(footer Is Nothing, 0, footer.Height)
            End Get
        End Property

        Private Sub Print(section As Section, row As Object, Optional startsGroup As Integer = -1)
            If section Is Nothing Then Return
            If _page Is Nothing OrElse _breakPending OrElse (section.NewPage = NewPage.Before AndAlso _hasBody) OrElse
               (_placed AndAlso _y + section.Height > BodyBottom) Then
                StartPage(row)
            End If
            If startsGroup >= 0 Then _groupFirstPage(startsGroup) = Document.Pages.Count - 1
            Place(section, row)
            _placed = True
            _hasBody = _hasBody OrElse TypeOf section Is Detail OrElse TypeOf section Is GroupFooter
            _breakPending = section.NewPage = NewPage.After
        End Sub

        ''' <summary>Starts a page with the page header and the headers of the open groups that repeat.</summary>
        Private Sub StartPage(row As Object)
            If _page IsNot Nothing Then FinishPage()
            _page = New Page(PageSettings.PaperWidth, PageSettings.PaperHeight)
            Document.Pages.Add(_page)
            _y = PageSettings.Margins.Top
            _placed = False
            _hasBody = False
            _breakPending = False
            Place(Sections.OfType(Of PageHeader)().FirstOrDefault(), row)
            For i = 0 To _openGroups - 1
                If _headers(i).RepeatStyle <> RepeatStyle.None Then Place(_headers(i), _groupRows(i))
            Next
        End Sub

        ''' <summary>Closes the cross-section controls at the page body's foot and prints the page footer.</summary>
        Private Sub FinishPage()
            For Each cross In _crossTops.Keys.ToList()
                _page.Items.Add(cross.Span(PageSettings.Margins.Left, _crossTops(cross), BodyBottom))
                _crossTops(cross) = PageSettings.Margins.Top
            Next
            _y = BodyBottom
            Place(Sections.OfType(Of PageFooter)().FirstOrDefault(), _row)
        End Sub

        ''' <summary>Binds, formats and prints one section at the current position.</summary>
        Private Sub Place(section As Section, row As Object)
            If section Is Nothing Then Return
            _row = row
            For Each control In section.Controls
                Bind(control, row)
            Next
            section.RaiseFormat()
            Dim x = PageSettings.Margins.Left
            For Each control In section.Controls.Where(Function(c) c.Visible)
                Dim cross = TryCast(control, CrossSectionControl)
                If cross IsNot Nothing Then
                    _crossTops(cross) = _y + cross.Top
                Else
                    Dim item = control.Capture(x, _y, Me)
                    If item IsNot Nothing Then _page.Items.Add(item)
                End If
            Next
            Dim level = _footers.IndexOf(TryCast(section, GroupFooter))
            If level >= 0 AndAlso level < _headers.Count Then
                For Each cross In _headers(level).Controls.OfType(Of CrossSectionControl)()
                    If _crossTops.ContainsKey(cross) Then
                        _page.Items.Add(cross.Span(x, _crossTops(cross), _y + cross.Bottom))
                        _crossTops.Remove(cross)
                    End If
                Next
            End If
            _y += section.Height
        End Sub

        Private Sub Bind(control As ARControl, row As Object)
            Dim box = TryCast(control, TextBox)
            Dim label = TryCast(control, Label)
            If box IsNot Nothing AndAlso box.SummaryType = SummaryType.PageCount Then
                Dim group = _headers.FindIndex(Function(h) h.Name = box.SummaryGroup)
                Dim first = If(box.SummaryRunning = SummaryRunning.Group AndAlso group >= 0, _groupFirstPage(group), 0)
                box.Value = Document.Pages.Count - first
            ElseIf box IsNot Nothing AndAlso box.DataField <> "" Then
                box.Value = Evaluate(box.DataField, row)
            ElseIf label IsNot Nothing AndAlso label.DataField <> "" Then
                label.Text = Convert.ToString(Evaluate(label.DataField, row))
            End If
        End Sub

        ''' <summary>
        ''' A field's value: the report's Fields first, then the row's property. "=A + "-" + B" joins
        ''' fields and quoted text.
        ''' </summary>
        Friend Function Evaluate(dataField As String, row As Object) As Object
            If dataField.StartsWith("=") Then
                Return String.Concat(From match In Regex.Matches(dataField.Substring(1), """[^""]*""|[^+]+").Cast(Of Match)()
                                     Let term = match.Value.Trim()
                                     Where term <> ""
                                     Select If(term.StartsWith(""""), term.Trim(""""c), Convert.ToString(Evaluate(term, row))))
            End If
            If Fields.Contains(dataField) Then Return Fields(dataField).Value
            Dim [property] = If(row Is Nothing, Nothing, row.GetType().GetProperty(dataField))
            Return If([property] Is Nothing, Nothing, [property].GetValue(row))
        End Function

        ''' <summary>The style a control prints in: Normal, then its class and its class's base, then its own Style.</summary>
        Friend Function ResolveStyle(className As String, style As String) As Dictionary(Of String, String)
            Dim chain As New List(Of DDCssLib.StyleSheetRule)()
            Dim name = If(String.IsNullOrEmpty(className), "Normal", className)
            Do
                Dim rule = StyleSheet.FirstOrDefault(Function(r) r.Name = name)
                If rule Is Nothing OrElse chain.Contains(rule) Then Exit Do
                chain.Insert(0, rule)
                name = rule.BaseName
            Loop
            Dim result As New Dictionary(Of String, String)()
            For Each css In chain.Select(Function(r) r.Text).Concat({style})
                For Each pair In DDCssLib.StyleSheetRule.Parse(css)
                    result(pair.Key) = pair.Value
                Next
            Next
            Return result
        End Function
    End Class

    Public Class PageSettings
        Public Property DefaultPaperSize As Boolean
        Public Property PaperKind As Drawing.Printing.PaperKind
        Public Property PaperWidth As Single = 8.5!
        Public Property PaperHeight As Single = 11
        Public ReadOnly Property Margins As New Margins()
    End Class

    Public Class Margins
        Public Property Top As Single
        Public Property Bottom As Single
        Public Property Left As Single
        Public Property Right As Single
    End Class

    Public Structure PaddingEx
        Public ReadOnly Left, Top, Right, Bottom As Integer

        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
            Me.Left = left
            Me.Top = top
            Me.Right = right
            Me.Bottom = bottom
        End Sub
    End Structure

    Public Class FieldCollection
        Private ReadOnly _fields As New Dictionary(Of String, Field)()

        Public Sub Add(name As String)
            _fields(name) = New Field()
        End Sub

        Default Public ReadOnly Property Item(name As String) As Field
            Get
                Return _fields(name)
            End Get
        End Property

        Friend Function Contains(name As String) As Boolean
            Return _fields.ContainsKey(name)
        End Function

        Friend Sub Clear()
            _fields.Clear()
        End Sub
    End Class

    Public Class Field
        Public Property Value As Object
    End Class
End Namespace
