' Stand-in for the sections and controls of GrapeCity ActiveReports' section reports (not the real
' library): only what WSReport's designer sets, each control able to hand its printed form to a page.

Namespace GrapeCity.ActiveReports.SectionReportModel

    Public Enum LineStyle
        Solid
        Dot
    End Enum

    Public Enum NewPage
        None
        Before
        After
    End Enum

    Public Enum RepeatStyle
        None
        OnPageIncludeNoDetail
    End Enum

    Public Enum SummaryType
        None
        PageCount
    End Enum

    Public Enum SummaryRunning
        None
        Group
    End Enum

    Public Enum PictureAlignment
        TopLeft
    End Enum

    Public Enum SizeModes
        Zoom
    End Enum

    ''' <summary>A band of the report; Format is raised after its controls are bound, before they print.</summary>
    Public MustInherit Class Section
        Public Event Format As EventHandler
        Public Property Name As String
        Public Property Height As Single = 0.25!
        Public Property KeepTogether As Boolean
        Public Property NewPage As NewPage
        Public ReadOnly Property Controls As New List(Of ARControl)()

        Friend Sub RaiseFormat()
            RaiseEvent Format(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class Detail
        Inherits Section
    End Class

    Public Class GroupHeader
        Inherits Section
        ''' <summary>The group key: a field name, or an expression starting with "=".</summary>
        Public Property DataField As String = ""
        Public Property RepeatStyle As RepeatStyle
    End Class

    Public Class GroupFooter
        Inherits Section
    End Class

    Public MustInherit Class ARControl
        Implements ISupportInitialize
        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Visible As Boolean = True

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>What this control prints when its section's top edge lies at y (inches on the paper).</summary>
        Friend MustOverride Function Capture(x As Single, y As Single, report As SectionReport) As PageItem

        Protected Function Bounds(x As Single, y As Single) As RectangleF
            Return New RectangleF(x + Left, y + Top, Width, Height)
        End Function
    End Class

    ''' <summary>A control that prints text in a style of the report's style sheet.</summary>
    Public MustInherit Class TextControl
        Inherits ARControl
        Public Property DataField As String = ""
        Public Property Style As String = ""
        Public Property ClassName As String = ""
        Public Property Text As String = ""

        Protected Overridable ReadOnly Property Inset As PaddingEx

        Friend Overrides Function Capture(x As Single, y As Single, report As SectionReport) As PageItem
            Return New TextItem(Bounds(x, y), Text, report.ResolveStyle(ClassName, Style), Inset)
        End Function
    End Class

    Public Class Label
        Inherits TextControl
        Public Property HyperLink As String
    End Class

    Public Class TextBox
        Inherits TextControl
        Private _value As Object
        Public Property OutputFormat As String
        Public Property CurrencyCulture As Globalization.CultureInfo
        Public Property Padding As PaddingEx
        Public Property SummaryType As SummaryType
        Public Property SummaryRunning As SummaryRunning
        Public Property SummaryGroup As String

        ''' <summary>The bound value; setting it shows it in Text, numbers through OutputFormat.</summary>
        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                _value = value
                Dim number As Decimal
                If Not String.IsNullOrEmpty(OutputFormat) AndAlso value IsNot Nothing AndAlso
                   Decimal.TryParse(Convert.ToString(value), number) Then
                    Text = number.ToString(OutputFormat, If(CurrencyCulture, Globalization.CultureInfo.CurrentCulture))
                Else
                    Text = Convert.ToString(value)
                End If
            End Set
        End Property

        Protected Overrides ReadOnly Property Inset As PaddingEx
            Get
                Return Padding
            End Get
        End Property
    End Class

    Public Class Line
        Inherits ARControl
        Public Property LineStyle As LineStyle
        Public Property LineWeight As Single = 1
        Public Property X1 As Single
        Public Property X2 As Single
        Public Property Y1 As Single
        Public Property Y2 As Single

        Friend Overrides Function Capture(x As Single, y As Single, report As SectionReport) As PageItem
            Return New LineItem(x + X1, y + Y1, x + X2, y + Y2, LineWeight, LineStyle = LineStyle.Dot)
        End Function
    End Class

    Public Class Shape
        Inherits ARControl
        Public Property LineWeight As Single = 1
        ''' <summary>Corner radius as a percentage of the shorter side.</summary>
        Public Property RoundingRadius As Single

        Friend Overrides Function Capture(x As Single, y As Single, report As SectionReport) As PageItem
            Return New BoxItem(Bounds(x, y), LineWeight, RoundingRadius / 100 * Math.Min(Width, Height))
        End Function
    End Class

    Public Class Picture
        Inherits ARControl
        Public Property HyperLink As String
        Public Property ImageData As IO.Stream
        Public Property Image As Image
        Public Property PictureAlignment As PictureAlignment
        Public Property SizeMode As SizeModes

        Friend Overrides Function Capture(x As Single, y As Single, report As SectionReport) As PageItem
            Return If(Image Is Nothing, Nothing, New ImageItem(Bounds(x, y), Image))
        End Function
    End Class

    ''' <summary>
    ''' A cross-section control starts at Top in its group header and ends at Bottom in the matching
    ''' group footer, or at the foot of the page body when the group goes on to another page.
    ''' </summary>
    Public MustInherit Class CrossSectionControl
        Inherits ARControl
        Public Property Bottom As Single
        Public Property LineStyle As LineStyle
        Public Property LineWeight As Single = 1

        Friend Overrides Function Capture(x As Single, y As Single, report As SectionReport) As PageItem
            Return Nothing
        End Function

        Friend MustOverride Function Span(x As Single, top As Single, bottom As Single) As PageItem
    End Class

    Public Class CrossSectionBox
        Inherits CrossSectionControl
        Public Property Right As Single

        Friend Overrides Function Span(x As Single, top As Single, bottom As Single) As PageItem
            Return New BoxItem(New RectangleF(x + Left, top, Right - Left, bottom - top), LineWeight, 0)
        End Function
    End Class

    Public Class CrossSectionLine
        Inherits CrossSectionControl

        Friend Overrides Function Span(x As Single, top As Single, bottom As Single) As PageItem
            Return New LineItem(x + Left, top, x + Left, bottom, LineWeight, LineStyle = LineStyle.Dot)
        End Function
    End Class
End Namespace
