''' <summary>
''' Drives frmKariPass7 with the 25-day trial and checks that intUserComplet ends at -1 on each path
''' tested. A typed password is refused because Check_Password returns False for every input. For
''' the trial's end, FirstDay is written to the INI before each showing, so the dialog's Load
''' handler parses that day instead of recording today.
''' </summary>
Public Class LicenceTests
    Inherits ProgramTest

    ''' <summary>Shows the dialog with the trial that frmMain hands it.</summary>
    Private Shared Function ShowDialog(ParamArray answers() As Action(Of Form)) As List(Of String)
        ' intFreeDay is set before the dialog is built because its Load handler reads it to work
        ' out the remaining days.
        Return Ui.Run(Sub()
                          intFreeDay = 25
                          Using dlg As New frmKariPass7
                              dlg.ShowDialog()
                          End Using
                      End Sub, answers)
    End Function

    <Fact>
    Sub A_typed_password_is_refused_and_quitting_ends_the_program()
        Dim seen = ShowDialog(Sub(f)
                                  CType(f, frmKariPass7).txtPass.Text = "UK-2017-0001"
                                  CType(f, frmKariPass7).cmdRegist.PerformClick()
                              End Sub,
                              Ui.Reply(DialogResult.OK),
                              Ui.Click("cmdEnd"))
        ' The dialog is seen again after the error box, so a refused password does not close it;
        ' only cmdEnd does, setting -1.
        Assert.Equal({"試用・登録: ", "登録エラー: パスワードが違います。", "試用・登録: "}, seen)
        Assert.Equal(-1, intUserComplet)
    End Sub

    <Fact>
    Sub Trial_is_over_26_days_after_the_first_start_and_when_the_recorded_day_is_later_than_today()
        ' With intFreeDay 25, a first day 26 days ago gives intRest = 25 - 26 = -1, which is over.
        ' Tomorrow gives intRest = 25 - (-1) = 26, so only the later-than-today test ends the
        ' trial there.
        For Each firstDay In {Date.Today.AddDays(-26), Date.Today.AddDays(1)}
            WritePrivateProfileString("Pass", "FirstDay", firstDay.ToString("yyyyMMdd"), IniFile)
            Dim trialEnabled As Boolean = True, text As String = Nothing
            ShowDialog(Sub(f)
                           trialEnabled = CType(f, frmKariPass7).cmdTrial.Enabled
                           text = CType(f, frmKariPass7).lblDays.Text
                           CType(f, frmKariPass7).cmdEnd.PerformClick()
                       End Sub)
            Assert.False(trialEnabled)
            Assert.Equal("試用期間が終了しました。パスワードを登録して下さい。", text)
            Assert.Equal(-1, intUserComplet)
        Next
    End Sub
End Class
