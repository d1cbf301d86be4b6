''' <summary>
''' Drives a print preview of order-related documents from a fixed set of sample rows. Control runs
''' in one line: a modal dialog offers ten report types; if it closes with OK, a list of sixteen
''' ReportModel rows is built in code, and a ReportFactory set up with six header strings creates
''' one WSReport for each selected type. Each report gets that same list and the print date from the
''' dialog, and then all of them go into a single RptPrint for one preview. The list holds two
''' constructor shapes: thirteen rows pass twenty-three arguments, and the last three pass only
''' seven. The dialog's selected values are read only after it has returned OK.
''' </summary>
Module Mod受注書類印刷WS_Main

    ''' <summary>
    ''' Shows the report-type dialog, then builds one WSReport per selected type over a fixed
    ''' in-code list of order lines and opens them together in a single preview.
    ''' </summary>
    Public Sub main()

        '印刷する様式（選択状態）
        Dim infos As New FrmSelectReportType( _
            {ReportType.受注確認書, ReportType.出荷指示書, ReportType.出荷指示書控, _
             ReportType.納品書, ReportType.納品書控, ReportType.受領書, _
             ReportType.請求書, ReportType.請求書控 _
             , ReportType.請求明細書, ReportType.請求明細書控 _
             })

        ' ShowDialog blocks until the form closes. Any result other than OK, such as Cancel or
        ' closing the window, ends the routine here. The dialog's SelectedReportType and
        ' SelectedPrintDate are read only past this check, so they are never used from a dialog
        ' that was not confirmed.
        If infos.ShowDialog <> DialogResult.OK Then
            ' Leaving here skips the row list, the factory and RptPrint, so a cancelled dialog
            ' builds no report and opens no preview.
            Exit Sub
        End If

        ' Every row shares the first three arguments. The fourth is 0 for the first ten rows and 1
        ' for the rest.
        Dim _FillMsgDatas = New List(Of ReportModel)({ _
               New ReportModel(20161003, _
                        1, _
                        322, _
                        0, _
                        "123-4567", _
                        "福岡県福岡市博多区", _
                        "サンプル商事 株式会社", _
                        "0", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        "商品１７", _
                        "SOHN_17", _
                        "1", _
                        "9259", _
                        "9259", _
                        " ", _
                         24374, _
                         1949, _
                         26323), _
                New ReportModel(20161003, _
                        1, _
                        322, _
                        0, _
                        "123-4567", _
                        "福岡県福岡市博多区", _
                        "サンプル商事 株式会社", _
                        "0", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        "商品１７", _
                        "SYOHN_17", _
                        "1", _
                        "9259", _
                        "9259", _
                        " ", _
                         24374, _
                         1949, _
                         26323), _
               New ReportModel(20161003, _
                        1, _
                        322, _
                        0, _
                        "123-4567", _
                        "福岡県福岡市博多区", _
                        "サンプル商事 株式会社", _
                        "0", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        "PORTACHIAVI DAINESE MTL CF30 ｷｰﾎﾙﾀﾞｰ", _
                        "DA9A01", _
                        "1", _
                        "2329", _
                        "2329", _
                        " ", _
                         24374, _
                         1949, _
                         26323), _
                New ReportModel(20161003, _
                        1, _
                        322, _
                        0, _
                        "123-4567", _
                        "福岡県福岡市博多区", _
                        "サンプル商事 株式会社", _
                        "0", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        "PORTACHIAVI DAINESE LEATHER ｷｰﾎﾙﾀﾞｰ", _
                        "DA9A02", _
                        "1", _
                        "1667", _
                        "1667", _
                        " ", _
                         24374, _
                         1949, _
                         26323), _
                 New ReportModel(20161003, _
                        1, _
                        322, _
                        0, _
                        "123-4567", _
                        "福岡県福岡市博多区", _
                        "サンプル商事 株式会社", _
                        "0", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        "PORTACHIAVI DAINESE LEATHER ｷｰﾎﾙﾀﾞｰ", _
                        "DA9A02", _
                        "1", _
                        "1667", _
                        "1667", _
                        " ", _
                         24374, _
                         1949, _
                         26323), _
                New ReportModel(20161003, _
                        1, _
                        322, _
                        0, _
                        "123-4567", _
                        "福岡県福岡市博多区", _
                        "サンプル商事 株式会社", _
                        "0", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        "野菜(産直)", _
                        " ", _
                        "1", _
                        "93", _
                        "93", _
                        " ", _
                         24374, _
                         1949, _
                         26323), _
                New ReportModel(20161003, _
                        1, _
                        322, _
                        0, _
                        "123-4567", _
                        "福岡県福岡市博多区", _
                        "サンプル商事 株式会社", _
                        "0", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        "テスト３１", _
                        " ", _
                        "1", _
                        "100", _
                        "100", _
                        " ", _
                         24374, _
                         1949, _
                         26323), _
                 New ReportModel(20161003, _
                        1, _
                        322, _
                        0, _
                        "123-4567", _
                        "福岡県福岡市博多区", _
                        "サンプル商事 株式会社", _
                        "0", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        "PORTACHIAVI DAINESE LEATHER ｷｰﾎﾙﾀﾞｰ", _
                        "DA9A02", _
                        "1", _
                        "1667", _
                        "1667", _
                        " ", _
                         24374, _
                         1949, _
                         26323), _
                New ReportModel(20161003, _
                        1, _
                        322, _
                        0, _
                        "123-4567", _
                        "福岡県福岡市博多区", _
                        "サンプル商事 株式会社", _
                        "0", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        "野菜(産直)", _
                        " ", _
                        "1", _
                        "93", _
                        "93", _
                        " ", _
                         24374, _
                         1949, _
                         26323), _
                New ReportModel(20161003, _
                        1, _
                        322, _
                        0, _
                        "123-4567", _
                        "福岡県福岡市博多区", _
                        "サンプル商事 株式会社", _
                        "0", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        "テスト３１", _
                        " ", _
                        "1", _
                        "100", _
                        "100", _
                        " ", _
                         24374, _
                         1949, _
                         26323), _
                 New ReportModel(20161003, _
                        1, _
                        322, _
                        1, _
                        "123-4567", _
                        "福岡県福岡市博多区", _
                        "サンプル商事 株式会社", _
                        "0", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        "PORTACHIAVI DAINESE LEATHER ｷｰﾎﾙﾀﾞｰ", _
                        "DA9A02", _
                        "1", _
                        "1667", _
                        "1667", _
                        " ", _
                         24374, _
                         1949, _
                         26323), _
                New ReportModel(20161003, _
                        1, _
                        322, _
                        1, _
                        "123-4567", _
                        "福岡県福岡市博多区", _
                        "サンプル商事 株式会社", _
                        "0", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        "野菜(産直)", _
                        " ", _
                        "1", _
                        "93", _
                        "93", _
                        " ", _
                         24374, _
                         1949, _
                         26323), _
                New ReportModel(20161003, _
                        1, _
                        322, _
                        1, _
                        "123-4567", _
                        "福岡県福岡市博多区", _
                        "サンプル商事 株式会社", _
                        "0", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        " ", _
                        "テスト３１", _
                        " ", _
                        "1", _
                        "100", _
                        "100", _
                        " ", _
                         24374, _
                         1949, _
                         26323), _
                 New ReportModel(20161003, _
                        1, _
                        322, _
                        1, _
                         24374, _
                         1949, _
                         26323), _
                 New ReportModel(20161003, _
                        1, _
                        322, _
                        1, _
                         24374, _
                         1949, _
                         26323), _
                 New ReportModel(20161003, _
                        1, _
                        322, _
                        1, _
                         24374, _
                         1949, _
                         26323) _
        })


        ' Order matters: RptPrint receives the reports in this list order.
        Dim reports = New List(Of WSReport)
        ' These six strings become HeadComment1 to HeadComment6 on every report the factory
        ' creates, in that order.
        Dim factory = New ReportFactory("支払い条件", "案件名", "納入場所", "納品日", "送料", "担当者")

        ' The loop follows the order in which SelectedReportType yields its types, and that
        ' becomes the report order in the list. If nothing is selected, the loop body never runs
        ' and RptPrint is given an empty list. If a type appears twice, Create is called twice and
        ' two separate reports for it are added. For example, selecting 納品書 and 請求書 gives two
        ' reports, in the order the selection returns them, each over the same sixteen rows.
        For Each selectedType In infos.SelectedReportType
            ' Create returns a new WSReport per call, so no two selected types share a report
            ' object.
            Dim rpt = factory.Create(selectedType)
            ' Every report is given the same list, so all selected documents print the same rows.
            rpt.DataSource = _FillMsgDatas
            ' The print date is read from the dialog on each pass. Nothing in this loop changes
            ' the form, so every report gets the same value that was showing when OK was pressed.
            rpt.PrintDate = infos.SelectedPrintDate
            ' Each report is added only after its DataSource and PrintDate are set, so every entry
            ' RptPrint receives is already fully configured. The list grows by exactly one report
            ' per selected type.
            reports.Add(rpt)
        Next

        ' One RptPrint is built after the loop has finished, from the complete list. All selected
        ' documents therefore go to a single print object, not one per type, and adding a report
        ' to the list after this line would be outside the set it was constructed with.
        Dim print = New RptPrint(reports)
        ' This preview is the routine's only output. Nothing is sent straight to a printer here,
        ' and no further call is made on print or on any report once Preview returns, after which
        ' the routine ends.
        print.Preview(0)

    End Sub
End Module
