''' <summary>
''' Supplies the default layout answers that each concrete report form inherits. By default the
''' title, addressee and total-amount caption are empty; all six comment blocks, the stamp, the
''' stamp heading, the logo and the signature are on; bank details are off; and the form label and
''' logo bitmap name are fixed. Column and footer captions are not written here: they are read
''' through from a ReportHeadsText held for the object's lifetime. A subclass overrides only the
''' properties that differ, and it can replace every caption at once by passing its own
''' ReportHeadsText to the second constructor.
''' </summary>
Public MustInherit Class ReportFormat
    Implements IReportFormat
    ''' <summary>
    ''' Source of the HeadHacyuDate through HeadTotal captions; it is set once in the constructor
    ''' and never replaced.
    ''' </summary>
    Private ReadOnly _reportHeadsText As ReportHeadsText

    ''' <summary>
    ''' Uses a fresh ReportHeadsText, so the captions are its initial values, such as 小計 and 合計.
    ''' </summary>
    Public Sub New()
        Me.New(New ReportHeadsText())
    End Sub

    ''' <summary>
    ''' Nothing is accepted here, but then each caption property below throws on its first read,
    ''' because those properties dereference the field without a check.
    ''' </summary>
    Public Sub New(reportHeadsText As ReportHeadsText)
        Me._reportHeadsText = reportHeadsText
    End Sub

    ''' <summary>
    ''' Empty unless a subclass overrides it; the same holds for Dear and HeadTotalAmount below.
    ''' </summary>
    Public Overridable ReadOnly Property Title As String Implements IReportFormat.Title
        Get
            Return String.Empty
        End Get
    End Property


    Public Overridable ReadOnly Property Dear As String Implements IReportFormat.Dear
        Get
            Return String.Empty
        End Get
    End Property


    Public Overridable ReadOnly Property HeadTotalAmount As String Implements IReportFormat.HeadTotalAmount
        Get
            Return String.Empty
        End Get
    End Property


    ''' <summary>
    ''' All six HasComment flags default to True, so a form shows every header comment slot unless
    ''' it overrides the ones it hides.
    ''' </summary>
    Public Overridable ReadOnly Property HasComment1 As Boolean Implements IReportFormat.HasComment1
        Get
            Return True
        End Get
    End Property


    Public Overridable ReadOnly Property HasComment2 As Boolean Implements IReportFormat.HasComment2
        Get
            Return True
        End Get
    End Property

    Public Overridable ReadOnly Property HasComment3 As Boolean Implements IReportFormat.HasComment3
        Get
            Return True
        End Get
    End Property

    Public Overridable ReadOnly Property HasComment4 As Boolean Implements IReportFormat.HasComment4
        Get
            Return True
        End Get
    End Property


    Public Overridable ReadOnly Property HasComment5 As Boolean Implements IReportFormat.HasComment5
        Get
            Return True
        End Get
    End Property


    Public Overridable ReadOnly Property HasComment6 As Boolean Implements IReportFormat.HasComment6
        Get
            Return True
        End Get
    End Property


    ''' <summary>
    ''' Stamp, stamp heading, logo and signature are also on by default; only HasBank below starts
    ''' off.
    ''' </summary>
    Public Overridable ReadOnly Property HasStamp As Boolean Implements IReportFormat.HasStamp
        Get
            Return True
        End Get
    End Property

    Public Overridable ReadOnly Property HasStampHead As Boolean Implements IReportFormat.HasStampHead
        Get
            Return True
        End Get
    End Property


    Public Overridable ReadOnly Property HasLogo As Boolean Implements IReportFormat.HasLogo
        Get
            Return True
        End Get
    End Property


    Public Overridable ReadOnly Property Form As String Implements IReportFormat.Form
        Get
            Return "(様式－販売)"
        End Get
    End Property


    ''' <summary>
    ''' Returns a bare file name with no directory part.
    ''' </summary>
    Public Overridable ReadOnly Property LogoFileName As String Implements IReportFormat.LogoFileName
        Get
            Return "Frm受注書類印刷WS.bmp"
        End Get
    End Property

    Public Overridable ReadOnly Property HasSignature As Boolean Implements IReportFormat.HasSignature
        Get
            Return True
        End Get
    End Property

    ''' <summary>
    ''' Overridable, so one form can rename a single column while still taking the other captions
    ''' from the shared ReportHeadsText.
    ''' </summary>
    Public Overridable ReadOnly Property HeadHacyuDate As String Implements IReportFormat.HeadHacyuDate
        Get
            Return Me._reportHeadsText.HeadHacyuDate
        End Get
    End Property

    Public Overridable ReadOnly Property HeadHinban As String Implements IReportFormat.HeadHinban
        Get
            Return Me._reportHeadsText.HeadHinban
        End Get
    End Property

    Public Overridable ReadOnly Property HeadKosu As String Implements IReportFormat.HeadKosu
        Get
            Return Me._reportHeadsText.HeadKosu
        End Get
    End Property

    Public Overridable ReadOnly Property HeadMemo As String Implements IReportFormat.HeadMemo
        Get
            Return Me._reportHeadsText.HeadMemo
        End Get
    End Property

    Public Overridable ReadOnly Property HeadSyohn As String Implements IReportFormat.HeadSyohn
        Get
            Return Me._reportHeadsText.HeadSyohn
        End Get
    End Property

    Public Overridable ReadOnly Property HeadUrkei As String Implements IReportFormat.HeadUrkei
        Get
            Return Me._reportHeadsText.HeadUrkei
        End Get
    End Property

    Public Overridable ReadOnly Property HeadUrkin As String Implements IReportFormat.HeadUrkin
        Get
            Return Me._reportHeadsText.HeadUrkin
        End Get
    End Property

    Public Overridable ReadOnly Property HeadSubTotal As String Implements IReportFormat.HeadSubTotal
        Get
            Return Me._reportHeadsText.HeadSubTotal
        End Get
    End Property
    Public Overridable ReadOnly Property HeadTax As String Implements IReportFormat.HeadTax
        Get
            Return Me._reportHeadsText.HeadTax
        End Get
    End Property

    Public Overridable ReadOnly Property HeadTotal As String Implements IReportFormat.HeadTotal
        Get
            Return Me._reportHeadsText.HeadTotal
        End Get
    End Property

    ''' <summary>
    ''' Off by default, making it the one switch a form must turn on rather than off.
    ''' </summary>
    Public Overridable ReadOnly Property HasBank As Boolean Implements IReportFormat.HasBank
        Get
            Return False
        End Get
    End Property


End Class
