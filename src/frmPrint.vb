''' <summary>
''' Builds a hospital billing statement report from grid rows and previews it in a viewer on a
''' maximized window. On load, Print_Seikyuusyo opens the template workbook and calls Set_Print_Data
''' once for each row from intPrintRowStart to intPrintRowEnd. Set_Print_Data fills the shared
''' strPrintData slots from fixed values and the current row of frmMain.dgvData. Print_Seikyuusyo
''' then copies slots 1 to 82 into the template cells named in strPrintFormat, one page per row. The
''' preview is shown only when building returns 0; any failure shows a message box instead.
''' </summary>
Public Class frmPrint

    Private Sub frmPrint_Load(sender As Object, e As EventArgs) _
        Handles MyBase.Load

        Dim intRtn As Integer = 0

        Try
            Me.WindowState = FormWindowState.Maximized

            '初期化
            ViewerControl1.Clear()

            'プレビュー
            intRtn = Print_Seikyuusyo()
            ' A nonzero result means the error was already shown, so no printer or document is set
            ' on the viewer.
            If intRtn <> 0 Then Exit Sub

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            'デフォルトプリンタを指定する場合
            ViewerControl1.SetPrinter(False, strDefaultPrinterName)
            'プレビュー表示をする
            ViewerControl1.Document = CellReport1.GetDocument("入退院請求書")

            'マウスポインタを標準に戻す
            System.Windows.Forms.Cursor.Current = Cursors.Default

        Catch ex As Exception
            MessageBox.Show("エラー:" + ex.Message, "エラー発生", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Function Print_Seikyuusyo() As Integer

        ' このモジュールでの処理概要
        '   入院請求書を作製する

        Dim intRtn As Integer = 0 ' 返値

        Dim i As Integer = 0 ' 汎用カウンター・ポインタ
        Dim j As Integer = 0 ' 汎用カウンター・ポインタ

        Try

            With CellReport1
                ' テンプレートファイルの指定
                .FileName = Get_AppPath2() + "\入退院請求書.xls"
                ' テンプレート内のシート名を指定
                .Report.Start("入退院請求書")
                .Report.File()
                ' The first page is opened before the loop; each later page is opened only when
                ' another row follows, so each row ends exactly one page and none is left open.
                .Page.Start("入退院請求書", "1")

                '印刷
                For i = intPrintRowStart To intPrintRowEnd
                    ' 入退院請求書の印刷データの生成
                    intRtn = Set_Print_Data(i)
                    ' Returns before Report.End, so the partly built report is never ended or
                    ' previewed.
                    If intRtn <> 0 Then Return intRtn

                    ' 印刷データの設定
                    For j = 1 To 82
                        ' strPrintFormat(j) holds the template cell address for data slot j; slots
                        ' 83 to 100 are cleared but never written to the sheet.
                        .Cell(strPrintFormat(j)).Value = strPrintData(j)
                    Next

                    .Page.End()
                    If i <> intPrintRowEnd Then
                        .Page.Start("入退院請求書", "1")
                    End If
                Next

                .Report.End()

            End With


        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return -1
        End Try

        ' 0 when every page was built and the report ended; -1 after an error, already shown.
        Return 0

    End Function

    Private Function Set_Print_Data(intWRow As Integer) As Integer
        ' このモジュールでの処理概要
        '   請求データを取り込む

        Dim i As Integer            'カウンター
        Dim col As Integer          'カウンター

        Dim strStart As String = ""
        Dim strEnd As String = ""

        Try

            ' Clearing every slot first keeps values from the previous row off this page when a
            ' slot is not set again.
            For i = 1 To 100
                strPrintData(i) = ""
            Next

            strPrintData(2) = frmMain.txtPrintDay.Text
            strPrintData(3) = strHospZip
            strPrintData(4) = strHospAdd
            strPrintData(5) = strHospName
            strPrintData(6) = strHospTel

            strPrintData(10) = strTitle

            strPrintData(15) = strKozaInfo
            strPrintData(16) = strKouzaFurikaeAnnai
            strPrintData(18) = frmMain.txtComment.Text

            For i = 1 To 10
                ' Names go to even slots: i = 1 gives 50, i = 10 gives 68, pairing each name with
                ' the odd amount slot just after it.
                col = (i - 1) * 2 + 50
                strPrintData(col) = "　" & strJihiName(i)
            Next

            With frmMain.dgvData
                ' A cell whose Value is Nothing makes ToString throw, which ends in the Catch and
                ' returns -1.
                strPrintData(1) = .Rows(intWRow).Cells(0).Value.ToString.Trim      '欄外患者番号
                strPrintData(7) = .Rows(intWRow).Cells(48).Value.ToString.Trim     '送付先郵便番号
                strPrintData(8) = .Rows(intWRow).Cells(49).Value.ToString.Trim     '送付先住所
                strPrintData(9) = .Rows(intWRow).Cells(50).Value.ToString.Trim     '送付先名

                strPrintData(11) = .Rows(intWRow).Cells(1).Value.ToString.Trim     'ご利用者名

                ' CDate throws unless cells 8 and 9 hold values convertible to dates; format
                ' argument 1 is passed as is.
                strStart = Convert_Date_Wareki(CDate(.Rows(intWRow).Cells(8).Value), 1)
                strEnd = Convert_Date_Wareki(CDate(.Rows(intWRow).Cells(9).Value), 1)

                strPrintData(12) = strStart & " ～ " & strEnd            '請求期間
                strPrintData(13) = .Rows(intWRow).Cells(46).FormattedValue.ToString     '請求額
                strPrintData(14) = .Rows(intWRow).Cells(7).Value.ToString.Trim     '保険種別

                strPrintData(17) = .Rows(intWRow).Cells(51).Value.ToString.Trim    '病室情報

                For i = 10 To 24
                    ' Grid columns 10 to 24 map to odd slots: column 10 gives 19, column 24 gives
                    ' 47, just before the total in 49.
                    col = (i - 10) * 2 + 19
                    strPrintData(col) = CStr(.Rows(intWRow).Cells(i).FormattedValue)
                Next

                strPrintData(49) = CStr(.Rows(intWRow).Cells(25).FormattedValue)     '合計点数

                For i = 31 To 40
                    ' Columns 31 to 40 map to odd slots 51 to 69, beside the names stored at 50 to
                    ' 68; column 31 gives 51.
                    col = (i - 31) * 2 + 51
                    strPrintData(col) = .Rows(intWRow).Cells(i).FormattedValue.ToString.Trim
                Next

                strPrintData(70) = .Rows(intWRow).Cells(41).FormattedValue.ToString.Trim     '室料差額
                strPrintData(71) = .Rows(intWRow).Cells(42).FormattedValue.ToString.Trim     '自費合計
                strPrintData(72) = .Rows(intWRow).Cells(43).FormattedValue.ToString.Trim     '消費税再掲
                strPrintData(73) = .Rows(intWRow).Cells(27).FormattedValue.ToString.Trim     '食事療養費
                strPrintData(74) = .Rows(intWRow).Cells(29).FormattedValue.ToString.Trim     '食事負担
                strPrintData(75) = .Rows(intWRow).Cells(28).FormattedValue.ToString.Trim     '生活療養費
                strPrintData(76) = .Rows(intWRow).Cells(30).FormattedValue.ToString.Trim     '生活負担
                strPrintData(77) = .Rows(intWRow).Cells(47).FormattedValue.ToString.Trim     '保険負担割

                strPrintData(78) = .Rows(intWRow).Cells(26).FormattedValue.ToString.Trim     '保険負担金
                strPrintData(79) = .Rows(intWRow).Cells(44).FormattedValue.ToString.Trim     '公費負担金
                strPrintData(80) = .Rows(intWRow).Cells(45).FormattedValue.ToString.Trim     '調整金

                ' Uses the same column 46 as slot 13, but trimmed; slot 82 likewise repeats column
                ' 43 from slot 72.
                strPrintData(81) = .Rows(intWRow).Cells(46).FormattedValue.ToString.Trim     '今回請求額

                strPrintData(82) = .Rows(intWRow).Cells(43).FormattedValue.ToString.Trim     '消費税再掲2

            End With

        Catch ex As Exception
            ' After a failure the row's page is not finished: -1 stops the report.
            MessageBox.Show(ex.Message)
            Return -1
        End Try

        Return 0

    End Function

End Class
