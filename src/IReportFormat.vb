''' <summary>
''' 帳票タイプ
''' </summary>
Public Enum ReportType As Integer
    ''' <summary>0:受注確認書</summary>
    受注確認書 = 0
    ''' <summary>1:出荷指示書</summary>
    出荷指示書 = 1
    ''' <summary>2:出荷指示書控</summary>
    出荷指示書控 = 2
    ''' <summary>3:納品書</summary>
    納品書 = 3
    ''' <summary>4:納品書控</summary>
    納品書控 = 4
    ''' <summary>5:受領書</summary>
    受領書 = 5
    ''' <summary>6:請求書</summary>
    請求書 = 6
    ''' <summary>7:請求書控</summary>
    請求書控 = 7
    ''' <summary>8:請求明細書</summary>
    請求明細書 = 8
    ''' <summary>9:請求明細書控</summary>
    請求明細書控 = 9
    ''' <summary>10:受注承認書</summary>
    受注承認書 = 10
End Enum

''' <summary>
''' 受注帳票書式
''' </summary>
Public Interface IReportFormat
    ''' <summary>
    ''' Every member is read-only, so each implementing format fixes its own values and callers
    ''' cannot change them through this interface.
    ''' </summary>
    ReadOnly Property Title As String
    ReadOnly Property Dear As String
    ReadOnly Property LogoFileName As String
    ReadOnly Property HeadTotalAmount As String
    ReadOnly Property HeadHacyuDate As String
    ReadOnly Property HeadSyohn As String
    ReadOnly Property HeadHinban As String
    ReadOnly Property HeadKosu As String
    ReadOnly Property HeadUrkin As String
    ReadOnly Property HeadUrkei As String
    ReadOnly Property HeadMemo As String
    ''' <summary>
    ''' These are six separate flags, numbered 1 to 6, and the interface lets any combination be on
    ''' or off with no rule linking them.
    ''' </summary>
    ReadOnly Property HasComment1 As Boolean
    ReadOnly Property HasComment2 As Boolean
    ReadOnly Property HasComment3 As Boolean
    ReadOnly Property HasComment4 As Boolean
    ReadOnly Property HasComment5 As Boolean
    ReadOnly Property HasComment6 As Boolean
    ''' <summary>
    ''' HasStamp and HasStampHead are independent Booleans, so one may be True while the other is
    ''' False.
    ''' </summary>
    ReadOnly Property HasStamp As Boolean
    ReadOnly Property HasStampHead As Boolean
    ''' <summary>
    ''' Nothing here ties HasLogo to LogoFileName, so the two values are read separately.
    ''' </summary>
    ReadOnly Property HasLogo As Boolean
    ReadOnly Property HeadSubTotal As String
    ReadOnly Property HeadTax As String
    ReadOnly Property HeadTotal As String
    ''' <summary>
    ''' HasSignature and HasBank are two more independent flags.
    ''' </summary>
    ReadOnly Property HasSignature As Boolean
    ReadOnly Property HasBank As Boolean

    ReadOnly Property Form As String
End Interface
