''' <summary>
''' Holds one report row made of integer keys, header text (address, names, date, comments),
''' line-item text and Decimal totals. Every constructor chains into the full 23-argument one, which
''' fills anything omitted with 0, String.Empty or 0D. HeaderCopyTo clones the header and totals
''' onto a fresh instance and leaves the line-item fields blank. No constructor takes NAME2 or JAN,
''' so those can only be set through their properties.
''' </summary>
Public Class ReportModel

    Public Property SDATE As Integer
    Public Property TENPO As Integer
    Public Property SEQ As Integer
    Public Property PAGE As Integer
    Public Property ZIPCD As String
    Public Property ADDR As String
    Public Property NAME As String
    Public Property NAME2 As String
    Public Property HACYU_DATE As String
    Public Property COMMENT1 As String
    Public Property COMMENT2 As String
    Public Property COMMENT3 As String
    Public Property COMMENT4 As String
    Public Property COMMENT5 As String
    Public Property COMMENT6 As String
    Public Property SYOHN As String
    ''' <summary>
    ''' No constructor and not HeaderCopyTo assign this, so it stays Nothing rather than
    ''' String.Empty until it is set directly.
    ''' </summary>
    Public Property JAN As String
    Public Property HINBAN As String
    Public Property KOSU As String
    Public Property URKIN As String
    Public Property URKEI As String
    Public Property MEMO As String

    Public Property SUBTOTAL As Decimal
    Public Property TAX As Decimal
    Public Property TOTAL As Decimal

    ''' <summary>
    ''' Gives a fully blank instance: 0 for the four integers, String.Empty for all sixteen string
    ''' arguments and 0D for the totals. HeaderCopyTo starts from this state.
    ''' </summary>
    Public Sub New()
        Me.New(0, 0, 0, 0, String.Empty, String.Empty, String.Empty, String.Empty,
               String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty,
               String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty,
               0D, 0D, 0D)
    End Sub
    Public Sub New(SDATE As Integer, TENPO As Integer, SEQ As Integer, PAGE As Integer)
        Me.New(SDATE, TENPO, SEQ, PAGE, String.Empty, String.Empty, String.Empty, String.Empty,
         String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty,
         String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty,
         0D, 0D, 0D)
    End Sub
    ''' <summary>
    ''' Keeps the totals but blanks every text field. For example, passing 100D, 10D and 110D gives
    ''' SUBTOTAL 100, TAX 10 and TOTAL 110, with empty strings everywhere else.
    ''' </summary>
    Public Sub New(SDATE As Integer, TENPO As Integer, SEQ As Integer, PAGE As Integer, SUBTOTAL As Decimal, TAX As Decimal, TOTAL As Decimal)
        Me.New(SDATE, TENPO, SEQ, PAGE, String.Empty, String.Empty, String.Empty, String.Empty,
         String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty,
         String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty,
         SUBTOTAL, TAX, TOTAL)
    End Sub

    ''' <summary>
    ''' Arguments are positional and all sixteen text ones are String, so a swapped pair such as
    ''' HINBAN and KOSU still compiles and lands in the wrong property.
    ''' </summary>
    Public Sub New(SDATE As Integer, TENPO As Integer, SEQ As Integer, PAGE As Integer,
                   ZIPCD As String, ADDR As String, NAME As String, HACYU_DATE As String,
                   COMMENT1 As String, COMMENT2 As String, COMMENT3 As String, COMMENT4 As String, COMMENT5 As String, COMMENT6 As String,
                   SYOHN As String, HINBAN As String, KOSU As String, URKIN As String, URKEI As String, MEMO As String,
                   SUBTOTAL As Decimal, TAX As Decimal, TOTAL As Decimal)

        Me.SDATE = SDATE
        Me.TENPO = TENPO
        Me.SEQ = SEQ
        Me.PAGE = PAGE

        Me.ZIPCD = ZIPCD
        Me.ADDR = ADDR
        Me.NAME = NAME
        ' NAME2 has no parameter, so every construction resets it to String.Empty, whichever
        ' overload was used.
        Me.NAME2 = String.Empty
        Me.HACYU_DATE = HACYU_DATE
        Me.COMMENT1 = COMMENT1
        Me.COMMENT2 = COMMENT2
        Me.COMMENT3 = COMMENT3
        Me.COMMENT4 = COMMENT4
        Me.COMMENT5 = COMMENT5
        Me.COMMENT6 = COMMENT6

        Me.SYOHN = SYOHN
        Me.HINBAN = HINBAN
        Me.KOSU = KOSU
        Me.URKIN = URKIN
        Me.URKEI = URKEI
        Me.MEMO = MEMO

        Me.SUBTOTAL = SUBTOTAL
        Me.TAX = TAX
        Me.TOTAL = TOTAL
    End Sub

    ''' <summary>
    ''' SYOHN, HINBAN, KOSU, URKIN, URKEI and MEMO keep String.Empty from the parameterless
    ''' constructor, and JAN stays Nothing. The copy can then take a different line item under the
    ''' same header.
    ''' </summary>
    Public Function HeaderCopyTo() As ReportModel

        Dim result As New ReportModel
        result.SDATE = Me.SDATE
        result.TENPO = Me.TENPO
        result.SEQ = Me.SEQ
        result.PAGE = Me.PAGE
        result.ZIPCD = Me.ZIPCD
        result.ADDR = Me.ADDR
        result.NAME = Me.NAME
        result.NAME2 = Me.NAME2
        result.HACYU_DATE = Me.HACYU_DATE
        result.COMMENT1 = Me.COMMENT1
        result.COMMENT2 = Me.COMMENT2
        result.COMMENT3 = Me.COMMENT3
        result.COMMENT4 = Me.COMMENT4
        result.COMMENT5 = Me.COMMENT5
        result.COMMENT6 = Me.COMMENT6

        result.SUBTOTAL = Me.SUBTOTAL
        result.TAX = Me.TAX
        result.TOTAL = Me.TOTAL
        Return result
    End Function

End Class
