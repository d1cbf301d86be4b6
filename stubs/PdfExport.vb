' Stand-in for GrapeCity ActiveReports' section PDF export (not the real library): it hands the
' writing on to PDFsharp, with Debian's IPA Gothic font embedded so that the text stays text.
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Namespace GrapeCity.ActiveReports.Export.Pdf.Section

    Public Class PdfExport
        ''' <summary>Writes one PDF page per document page, at the page's paper size.</summary>
        Public Sub Export(document As SectionDocument, filePath As String)
            If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New IpaFontResolver()
            Using pdf As New PdfDocument()
                For Each page In document.Pages
                    Dim pdfPage = pdf.AddPage()
                    pdfPage.Width = XUnit.FromInch(page.Width)
                    pdfPage.Height = XUnit.FromInch(page.Height)
                    Using g = XGraphics.FromPdfPage(pdfPage)
                        g.ScaleTransform(72)
                        page.Draw(g)
                    End Using
                Next
                pdf.Save(filePath)
            End Using
        End Sub
    End Class

    ''' <summary>Resolves every font to IPA Gothic (Debian's fonts-ipafont-gothic); bold is simulated.</summary>
    Friend Class IpaFontResolver
        Implements IFontResolver
        Private Const FontFile As String = "/usr/share/fonts/opentype/ipafont-gothic/ipag.ttf"

        Public Function ResolveTypeface(familyName As String, isBold As Boolean, isItalic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
            Return New FontResolverInfo("IPAGothic", isBold, isItalic)
        End Function

        Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
            Return Global.System.IO.File.ReadAllBytes(FontFile)
        End Function
    End Class
End Namespace
