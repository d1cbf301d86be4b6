''' <summary>
''' Builds WSReport objects that share six header comment strings, which are fixed when the factory
''' is constructed. Every constructor ends in the six-string constructor, passing either empty
''' strings or CommentTitle1 to CommentTitle6 from a clsJYTZM.ClsJYTZM. Create copies the six
''' strings onto a new WSReport and then attaches the format class that matches the requested
''' ReportType. Reports made by one factory therefore carry identical comments but different
''' layouts.
''' </summary>
Public Class ReportFactory
    Private ReadOnly _headComment1 As String
    Private ReadOnly _headComment2 As String
    Private ReadOnly _headComment3 As String
    Private ReadOnly _headComment4 As String
    Private ReadOnly _headComment5 As String
    Private ReadOnly _headComment6 As String

    ''' <summary>
    ''' Produces reports whose six header comments are all empty strings.
    ''' </summary>
    Public Sub New()
        Me.New(String.Empty, _
               String.Empty, _
               String.Empty, _
               String.Empty, _
               String.Empty, _
               String.Empty)
    End Sub
    ''' <summary>
    ''' jytzm must not be Nothing, because its six CommentTitle properties are read here.
    ''' </summary>
    Public Sub New(jytzm As clsJYTZM.ClsJYTZM)
        Me.New(jytzm.CommentTitle1, _
               jytzm.CommentTitle2, _
               jytzm.CommentTitle3, _
               jytzm.CommentTitle4, _
               jytzm.CommentTitle5, _
               jytzm.CommentTitle6)
    End Sub

    Public Sub New( _
        headComment1 As String, _
        headComment2 As String, _
        headComment3 As String, _
        headComment4 As String, _
        headComment5 As String, _
        headComment6 As String)

        Me._headComment1 = headComment1
        Me._headComment2 = headComment2
        Me._headComment3 = headComment3
        Me._headComment4 = headComment4
        Me._headComment5 = headComment5
        Me._headComment6 = headComment6

    End Sub

    ''' <summary>
    ''' The comments are copied before the form is chosen, so every returned report has them
    ''' whatever its type. A ReportType value that no Case lists leaves ReportForm at whatever value
    ''' WSReport starts with.
    ''' </summary>
    Public Function Create(type As ReportType) As WSReport

        Dim ws As New WSReport()
        ws.HeadComment1 = Me._headComment1
        ws.HeadComment2 = Me._headComment2
        ws.HeadComment3 = Me._headComment3
        ws.HeadComment4 = Me._headComment4
        ws.HeadComment5 = Me._headComment5
        ws.HeadComment6 = Me._headComment6

        Select Case type
            Case ReportType.受注確認書
                ws.ReportForm = New Format受注確認書()
            Case ReportType.出荷指示書
                ws.ReportForm = New Format出荷指示書()
            Case ReportType.出荷指示書控
                ws.ReportForm = New Format出荷指示書控()
            Case ReportType.納品書
                ws.ReportForm = New Format納品書()
            Case ReportType.納品書控
                ws.ReportForm = New Format納品書控()
            Case ReportType.受領書
                ws.ReportForm = New Format受領書()
            Case ReportType.請求書
                ws.ReportForm = New Format請求書()
            Case ReportType.請求書控
                ws.ReportForm = New Format請求書控()
            Case ReportType.請求明細書
                ws.ReportForm = New Format請求明細書()
            Case ReportType.請求明細書控
                ws.ReportForm = New Format請求明細書控()
            Case ReportType.受注承認書
                ws.ReportForm = New Format受注承認書
        End Select

        Return ws

    End Function
End Class
