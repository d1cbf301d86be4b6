' Wraps one or more ActiveReports section reports for preview in an mFrmRptPrint dialog, for
' printing, or for PDF export. Print and PrintToPdf run every report and append its pages to the
' first report's document, which is then printed or exported. The form-less constructor creates
' its own dialog and marks it as owned.
Imports GrapeCity.ActiveReports.Export.Pdf.Section

Public Class RptPrint
    Private reports As IEnumerable(Of GrapeCity.ActiveReports.SectionReport)
    Private frmRptPrint As mFrmRptPrint
    ' True when this instance built frmRptPrint itself; Preview then disposes it after closing.
    Private isOwnForm As Boolean

    Public Sub New(ByVal report As GrapeCity.ActiveReports.SectionReport)
        Me.New(New GrapeCity.ActiveReports.SectionReport() {report})

    End Sub
    Public Sub New(ByVal report As GrapeCity.ActiveReports.SectionReport, ByVal frmRptPrint As mFrmRptPrint)
        Me.New(New GrapeCity.ActiveReports.SectionReport() {report}, frmRptPrint)

    End Sub
    Public Sub New(ByVal reports As IEnumerable(Of GrapeCity.ActiveReports.SectionReport))
        Me.New(reports, New mFrmRptPrint())
        Me.isOwnForm = True

    End Sub

    ''' <summary>
    ''' A Nothing form is accepted, and Preview then creates one on demand and treats it as owned.
    ''' </summary>
    Public Sub New(ByVal reports As IEnumerable(Of GrapeCity.ActiveReports.SectionReport), ByVal frmRptPrint As mFrmRptPrint)
        Me.reports = reports
        Me.frmRptPrint = frmRptPrint
    End Sub
    Public Sub Preview(ByVal resolution As Integer)
        If Me.frmRptPrint Is Nothing Then
            Me.frmRptPrint = New mFrmRptPrint()
            Me.isOwnForm = True
        End If
        Me.frmRptPrint.Reports = Me.reports
        Me.frmRptPrint.Resolution = resolution
        Me.frmRptPrint.ShowDialog()
        ' Clearing an owned form makes a later Preview call hit the Nothing check and build a new
        ' dialog. A caller-supplied form is left undisposed.
        If Me.isOwnForm Then
            Me.frmRptPrint.Dispose()
            Me.frmRptPrint = Nothing
        End If
    End Sub

    Public Sub Print(ByVal printerNm As String)
        Dim report As GrapeCity.ActiveReports.SectionReport = Nothing
        ' Needs at least one report. The first is run and used as the accumulator, and each later
        ' one is run and its pages appended, so page order follows the sequence.
        For Each rpt In reports
            If report Is Nothing Then
                report = rpt
                report.Run(False)
            Else
                rpt.Run(False)
                report.Document.Pages.AddRange(rpt.Document.Pages)
            End If
        Next

        Dim isShowSettingDialog As Boolean = True
        If Not String.IsNullOrWhiteSpace(printerNm) Then
            ' "NON" only skips the lookup: the flag stays True, so the dialogs still appear, just
            ' as for a blank or uninstalled name.
            If printerNm = "NON" Then
                'nop
            Else
                For Each p In System.Drawing.Printing.PrinterSettings.InstalledPrinters
                    If CStr(p) = printerNm Then
                        report.Document.Printer.PrinterName = printerNm
                        isShowSettingDialog = False
                        Exit For
                    End If
                Next
            End If
        End If

        ' The same flag feeds both dialog arguments, so they are off only when the named printer
        ' was found and assigned.
        GrapeCity.ActiveReports.PrintExtension.Print(report.Document, isShowSettingDialog, isShowSettingDialog, False)
    End Sub

    Public Sub PrintToPdf(ByVal fileNm As String)
        Dim report As GrapeCity.ActiveReports.SectionReport = Nothing
        For Each rpt In reports
            If report Is Nothing Then
                report = rpt
                report.Run(False)
            Else
                rpt.Run(False)
                report.Document.Pages.AddRange(rpt.Document.Pages)
            End If
        Next

        ' Exports the merged document, so the file holds every report's pages in sequence order.
        Dim pdfExport As New PdfExport()
        pdfExport.Export(report.Document, fileNm)
    End Sub


End Class
