' Stand-in for DDCssLib's style sheet rule (not the real library): a named set of CSS-like
' "name: value" pairs, optionally based on another rule.
Namespace DDCssLib

    Public Class StyleSheetRule
        Public ReadOnly Property Text As String
        Public ReadOnly Property Name As String
        Public ReadOnly Property BaseName As String

        Public Sub New(text As String, name As String, Optional baseName As String = Nothing)
            Me.Text = text
            Me.Name = name
            Me.BaseName = baseName
        End Sub

        ''' <summary>The "name: value" pairs of a style text, names in lower case.</summary>
        Public Shared Function Parse(text As String) As IEnumerable(Of KeyValuePair(Of String, String))
            Return From part In If(text, "").Split(";"c)
                   Let pair = part.Split(New Char() {":"c}, 2)
                   Where pair.Length = 2
                   Select New KeyValuePair(Of String, String)(pair(0).Trim().ToLowerInvariant(), pair(1).Trim().Trim(""""c))
        End Function
    End Class
End Namespace
