Public Class MenuTests
    Inherits ProgramTest

    <Fact>
    Sub Options_are_saved_shown_again_and_used_on_the_bill_and_for_the_printer()
        Dim main = OpenMain()
        Dim printers As Integer = -1
        Ui.Run(Sub() main.mnuToolOption.PerformClick(),
               Sub(f)
                   Dim opt = CType(f, frmOption)
                   ' The count is taken before any typing, so it is compared with the installed
                   ' printers; the typed 窓口プリンタ is kept as combo text even if no such printer
                   ' exists.
                   printers = opt.cmbPrinter.Items.Count
                   opt.txtTitleSeikyu.Text = "入院費請求書"
                   opt.txtName.Text = "みなと病院"
                   opt.txtJihi1.Text = "おむつ代"
                   opt.cmbPrinter.Text = "窓口プリンタ"
                   opt.cmdSave.PerformClick()
               End Sub)
        Dim shown As String = Nothing
        Ui.Run(Sub() main.mnuToolOption.PerformClick(),
               Sub(f)
                   Dim opt = CType(f, frmOption)
                   ' txtJihi2 is never typed into, so its shown value 自費2 is the default left in
                   ' place.
                   shown = String.Join(",", opt.txtTitleSeikyu.Text, opt.txtName.Text, opt.txtJihi1.Text, opt.txtJihi2.Text, opt.cmbPrinter.Text)
                   opt.cmdCancel.PerformClick()
               End Sub)
        Assert.Equal(Drawing.Printing.PrinterSettings.InstalledPrinters.Count, printers)
        Assert.Equal("入院費請求書,みなと病院,おむつ代,自費2,窓口プリンタ", shown)
        ' The INI is read back as plain text, so the saved value is checked in its key=value line.
        Assert.Contains("Jihi1=おむつ代", IO.File.ReadAllText(IniFile))

        ResetPrintPositions(main)
        Search(main)
        Dim viewer = Print(main.cmdPrintTandoku)
        ' ViewerControl.SetPrinter stores the name it is given, so this shows the option's printer
        ' reached the viewer.
        Assert.Equal("窓口プリンタ", viewer.PrinterName)
        ' Sheet 0 is the first bill page because CellReport.Write removes every template sheet
        ' before saving.
        Dim page = Pages(viewer).GetSheetAt(0)
        Assert.Equal("入院費請求書", Value(page, "B10"))
        Assert.Equal("みなと病院", Value(page, "S6"))
        ' 自費 names are written with a leading full-width space, as Y28 also shows in PrintTests.
        Assert.Equal("　おむつ代", Value(page, "Y28"))
    End Sub

    <Fact>
    Sub Manual_item_is_enabled_only_when_manual_pdf_is_beside_the_exe()
        ' The file is deleted first so the item starts disabled. The window is then closed and
        ' reopened after the file is written, because the test expects the item's state to be
        ' decided when the window opens.
        Dim pdf = Get_AppPath2() & "\manual.pdf"
        IO.File.Delete(pdf)
        Dim main = OpenMain()
        Assert.False(Ui.Read(Function() main.mnuHelpManual.Enabled))
        Ui.Run(Sub() main.Close())
        IO.File.WriteAllText(pdf, "%PDF-1.4")
        Try
            main = OpenMain()
            Assert.True(Ui.Read(Function() main.mnuHelpManual.Enabled))
        Finally
            ' Deleting in Finally keeps the manual from affecting other tests even when the
            ' assertion fails.
            IO.File.Delete(pdf)
        End Try
    End Sub

    <Fact>
    Sub About_shows_the_product_version_and_copyright()
        Dim main = OpenMain()
        Dim shown As String = Nothing
        Ui.Run(Sub() main.mnuHelpAbout.PerformClick(),
               Sub(f)
                   Dim about = CType(f, frmAbout2)
                   shown = String.Join(",", about.lblProduct.Text, about.lblVersion.Text, about.lblCopyright.Text)
                   about.cmdOK.PerformClick()
               End Sub)
        Assert.Equal("ORCA窓付封筒用入院請求書発行,バージョン 1.0.0.0,Copyright ©  2017", shown)
    End Sub
End Class
