''' <summary>
''' Starts the program the way a user does and checks what the first windows show, what the program
''' logs and that it connects to ORCA. StartTests begins from the base INI through Main and the
''' trial dialog, then checks the main window's title and grid and the log line. FirstStartTests
''' begins with no ORCA section and answers every dialog of the settings walk-through in turn,
''' including the refusals of empty and non-numeric digits.
''' </summary>
Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Sub Start_shows_the_trial_dialog_then_the_main_window_in_trial_connected_to_ORCA()
        Dim days As String = Nothing, title As String = Nothing, columns As Integer
        ' Main only returns once the main window closes, so the trial answer first hooks Shown to
        ' record the window and close it, which lets the step finish.
        Dim seen = Ui.Run(Sub() Global.ORCA_NyuinSeikyu_Print.My.MyApplication.Main(New String() {}),
                          Sub(f)
                              Dim main = Global.ORCA_NyuinSeikyu_Print.My.MyProject.Forms.frmMain
                              AddHandler main.Shown, Sub()
                                                         title = main.Text
                                                         columns = main.dgvData.Columns.Count
                                                         main.Close()
                                                     End Sub
                              ' The trial dialog's remaining days are read before cmdTrial closes
                              ' it.
                              days = CType(f, frmKariPass7).lblDays.Text
                              Ui.Click("cmdTrial")(f)
                          End Sub)

        Assert.Equal({"試用・登録: "}, seen)
        Assert.Equal("試用期間の残りは 25 日です。", days)
        Assert.Equal("ORCA窓付封筒用入院請求書発行 - 試用中", title)
        ' 52 columns is consistent with the indexes 0 to 51 that SearchTests reads.
        Assert.Equal(52, columns)
        ' 3 is the value the sample data gives this once the program has connected to ORCA.
        Assert.Equal(3, intORCAKaCount)
        ' The log sits beside the exe under the exe's name, and its fields are tab-separated.
        Assert.Contains(vbTab & "情報" & vbTab & "起動しました。", IO.File.ReadAllText(Get_AppPath2() & "\" & Get_AppExeName2() & ".log"))
    End Sub

    <Fact>
    Sub Exit_button_closes_the_main_window()
        Dim main = OpenMain()
        Ui.Run(Sub() main.cmdEnd.PerformClick())
        Assert.True(Ui.Read(Function() main.IsDisposed))
    End Sub
End Class

''' <summary>
''' Starts from an INI that has no ORCA settings at all.
''' </summary>
Public Class FirstStartTests
    Inherits ProgramTest

    Sub New()
        MyBase.New(withOrcaSettings:=False)
    End Sub

    <Fact>
    Sub First_start_asks_for_the_ORCA_settings_refuses_empty_digits_then_connects_and_shows_them_again()
        Dim main As frmMain = Nothing
        ' The answers go in the order the dialogs appear: trial, first-start notice, settings with
        ' empty digits, the error box, and settings again with 7.
        Dim seen = Ui.Run(Sub()
                              main = Global.ORCA_NyuinSeikyu_Print.My.MyProject.Forms.frmMain
                              main.Show()
                          End Sub,
                          Ui.Click("cmdTrial"),
                          Ui.Reply(DialogResult.OK),
                          Sub(f)
                              Dim dlg = CType(f, frmORCADB7)
                              dlg.txtIPAdd.Text = "localhost"
                              dlg.txtUser.Text = "orca"
                              dlg.txtPass.Text = "orca"
                              ' Empty digits are refused with an error box, and the settings
                              ' dialog opens again instead of saving.
                              dlg.txtKeta.Text = ""
                              dlg.cmdSave.PerformClick()
                          End Sub,
                          Ui.Reply(DialogResult.OK),
                          Sub(f)
                              CType(f, frmORCADB7).txtKeta.Text = "7"
                              CType(f, frmORCADB7).cmdSave.PerformClick()
                          End Sub)

        Assert.Equal({"試用・登録: ", "初回起動: ORCAの接続設定を行って下さい。", "ORCA DB接続設定: ", "指定エラー: 桁数を指定して下さい。", "ORCA DB接続設定: "}, seen)
        ' The value reaches 3 only after the program connects with the settings just typed.
        Assert.Equal(3, intORCAKaCount)

        ' Digits that are not a number are refused, and cancelling then keeps every setting.
        Dim shown As String = Nothing
        seen = Ui.Run(Sub() main.mnuToolORCA.PerformClick(),
                      Sub(f)
                          Dim dlg = CType(f, frmORCADB7)
                          ' The fields reopen holding what the first start saved, before this test
                          ' changes them.
                          shown = String.Join(",", dlg.txtIPAdd.Text, dlg.txtUser.Text, dlg.txtPass.Text, dlg.txtKeta.Text)
                          dlg.txtIPAdd.Text = "otherhost"
                          ' 5桁 is not a number, so it gets the same error as empty digits.
                          dlg.txtKeta.Text = "5桁"
                          dlg.cmdSave.PerformClick()
                      End Sub,
                      Ui.Reply(DialogResult.OK),
                      Ui.Click("cmdCancel"))
        Assert.Equal({"ORCA DB接続設定: ", "指定エラー: 桁数を指定して下さい。", "ORCA DB接続設定: "}, seen)
        Assert.Equal("localhost,orca,orca,7", shown)
        ' Cancelling after the refusal keeps the earlier host, and the INI still holds 7 digits.
        Assert.Equal("localhost", strORCAIPAddress)
        Assert.Contains("KanjyaKeta=7", IO.File.ReadAllText(IniFile))
    End Sub
End Class
