''' <summary>
''' Holds the default Japanese captions for report columns and totals as settable properties
''' initialised inline; ReportFormat reads them through its Head* properties.
''' </summary>
Public Class ReportHeadsText
    Public Property HeadHacyuDate As String = "発注書日付"
    Public Property HeadSyohn As String = "商品名"
    Public Property HeadHinban As String = "商品コード"
    Public Property HeadKosu As String = "数量"
    Public Property HeadUrkin As String = "単価"
    Public Property HeadUrkei As String = "金額"
    Public Property HeadMemo As String = "備考"
    Public Property HeadSubTotal As String = "小計"
    Public Property HeadTax As String = "消費税"
    Public Property HeadTotal As String = "合計"
End Class
