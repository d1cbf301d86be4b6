' Stand-in for NnsTextBox (not the real library): a TextBox with the Nns* settings the designer makes;
' in date mode with NnsExitCheck, leaving the box checks and formats the date.
Namespace NnsTextBox

    Public Class NnsTextBox
        Inherits TextBox

        Public Enum CHAR_MODE
            使用する
        End Enum

        Public Enum USE_MODE
            文字
            日付
        End Enum

        Public Property NnsCharMode As CHAR_MODE
        Public Property NnsDecimal As Integer
        Public Property NnsDefault As String
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean
        Public Property NnsFormat As String
        Public Property NnsMaxByte As Integer
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMode As USE_MODE
        Public Property NnsMsg As String
        Public Property NnsNextFocus As Boolean
        Public Property NnsOnlyChar As String
        Public Property NnsSelAll As Boolean
        Public Property Nnsﾏｲﾅｽ As Boolean

        ''' <summary>
        ''' The digits must make a real yyyymmdd date within NnsMinValue..NnsMaxValue: then they are
        ''' shown in NnsFormat, else NnsErrValue is set and NnsMsg shown.
        ''' </summary>
        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            If Not NnsExitCheck OrElse NnsMode <> USE_MODE.日付 Then Return
            Dim digits = New String(Text.Where(Function(c) c >= "0"c AndAlso c <= "9"c).ToArray())
            Dim day As Date
            NnsErrValue = Not (Date.TryParseExact(digits, "yyyyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, day) AndAlso
                               CDec(digits) >= NnsMinValue AndAlso CDec(digits) <= NnsMaxValue)
            If NnsErrValue Then
                MessageBox.Show(NnsMsg)
            Else
                Text = CDec(digits).ToString(NnsFormat)
            End If
        End Sub
    End Class
End Namespace
