''' <summary>
''' Prints November's searched bills and reads the written workbook back. 印刷 writes one page per
''' grid row, in grid order, and 単独印刷 writes only the selected row's page. An address changed in
''' frmPrintFormat moves its value to the new cell and leaves the old one empty.
''' </summary>
Public Class PrintTests
    Inherits ProgramTest

    ''' <summary>Main window after 印字位置設定 > 初期化 and a search of November's bills.</summary>
    Private Function Searched() As frmMain
        Dim main = OpenMain()
        ResetPrintPositions(main)
        Search(main)
        Return main
    End Function

    <Fact>
    Sub Print_all_writes_one_bill_page_per_grid_row_at_the_default_addresses()
        Dim main = Searched()
        Dim book = Pages(Print(main.cmdPrint))

        ' Each page is a clone appended after the template sheets. With T template sheets and
        ' three clones, Write removes sheet 0 T times, leaving exactly the three pages.
        Assert.Equal(3, book.NumberOfSheets)
        Assert.Equal(-1, book.GetSheetIndex("入退院請求書"))
        Dim page = book.GetSheetAt(0)
        Assert.Equal("00002", Value(page, "AB1"))
        Assert.Equal(Ui.Read(Function() main.txtPrintDay.Text), Value(page, "AA2"))
        Assert.Equal("伊藤 一郎", Value(page, "C6"))
        Assert.Equal("伊藤 花子", Value(page, "F13"))
        ' Convert_Date_Wareki counts 2026 as 2026 - 2019 + 1 = 8 in 令和, whose era starts on
        ' 2019/5/1.
        Assert.Equal("令和8年11月10日 ～ 令和8年11月20日", Value(page, "A16"))
        Assert.Equal("18,000", Value(page, "F18"))
        Assert.Equal("　自費1", Value(page, "Y28"))
        Assert.Equal("2,200", Value(page, "AG28"))
        Assert.Equal("　自費10", Value(page, "Y37"))
        ' Pages follow the grid's row order, not patient-number order: 00002, 00123, then 00001.
        Assert.Equal("00123", Value(book.GetSheetAt(1), "AB1"))
        Assert.Equal("00001", Value(book.GetSheetAt(2), "AB1"))
        Assert.Equal("45,000", Value(book.GetSheetAt(2), "F18"))
    End Sub

    <Fact>
    Sub Print_one_writes_the_selected_row_s_page_alone()
        Dim main = Searched()
        ' Row 1 is the grid's second row, the same patient as sheet 1 of the print-all test.
        Ui.Run(Sub() main.dgvData.CurrentCell = main.dgvData.Rows(1).Cells(0))
        Dim book = Pages(Print(main.cmdPrintTandoku))

        Assert.Equal(1, book.NumberOfSheets)
        Assert.Equal("00123", Value(book.GetSheetAt(0), "AB1"))
        Assert.Equal("26,100", Value(book.GetSheetAt(0), "F18"))
    End Sub

    <Fact>
    Sub Print_positions_show_the_saved_addresses_and_a_changed_address_moves_its_value()
        Dim main = Searched()
        Dim shown As String = Nothing
        Ui.Run(Sub() main.mnuToolPrintFormat.PerformClick(),
               Sub(f)
                   CType(f, frmPrintFormat).txtData13.Text = "H18"
                   CType(f, frmPrintFormat).cmdSave.PerformClick()
               End Sub)
        Ui.Run(Sub() main.mnuToolPrintFormat.PerformClick(),
               Sub(f)
                   Dim fmt = CType(f, frmPrintFormat)
                   shown = fmt.txtData01.Text & "," & fmt.txtData13.Text & "," & fmt.txtData82.Text
                   fmt.cmdCancel.PerformClick()
               End Sub)
        ' Only the edited address changed; txtData01 and txtData82 still show their defaults after
        ' the reload.
        Assert.Equal("AB1,H18,AC53", shown)

        Dim page = Pages(Print(main.cmdPrint)).GetSheetAt(0)
        Assert.Equal("18,000", Value(page, "H18"))
        ' Nothing is written at the old address F18, so the amount appears only at H18.
        Assert.Null(Value(page, "F18"))
    End Sub
End Class
