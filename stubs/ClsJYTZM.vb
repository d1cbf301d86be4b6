' Stand-in for clsJYTZM's record (not the real library): the six comment titles that ReportFactory reads.
Namespace clsJYTZM

    Public Class ClsJYTZM
        Public Property CommentTitle1 As String
        Public Property CommentTitle2 As String
        Public Property CommentTitle3 As String
        Public Property CommentTitle4 As String
        Public Property CommentTitle5 As String
        Public Property CommentTitle6 As String
    End Class
End Namespace
