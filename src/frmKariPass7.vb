''' <summary>
''' The trial and registration dialog shown at every start. It sets intUserComplet: 0 to go on
''' with the trial, -1 to quit (or when the trial is over), 1 only for a registration that the
''' maker's licence service accepts. The trial runs intFreeDay days from the first start, which is
''' recorded in the INI; a recorded day later than today counts as over.
''' </summary>
Public Class frmKariPass7
    Private Sub frmKariPass7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dtFirst As Date
        Dim intRest As Integer

        intUserComplet = -1

        If Not Date.TryParseExact(Get_IniValue("Pass", "FirstDay", ""), "yyyyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dtFirst) Then
            dtFirst = Date.Today
            WritePrivateProfileString("Pass", "FirstDay", dtFirst.ToString("yyyyMMdd"), Get_IniFile())
        End If

        intRest = intFreeDay - (Date.Today - dtFirst).Days
        If dtFirst > Date.Today OrElse intRest <= 0 Then
            lblDays.Text = "試用期間が終了しました。パスワードを登録して下さい。"
            cmdTrial.Enabled = False
        Else
            lblDays.Text = "試用期間の残りは " & intRest.ToString & " 日です。"
        End If
        lnkMember.Text = strMemberHP
    End Sub

    Private Sub cmdRegist_Click(sender As Object, e As EventArgs) Handles cmdRegist.Click
        If WakoLicence7.Check_Password(strProductID1, strProductID2, intPassHoushiki, txtPass.Text) Then
            intUserComplet = 1
            Me.Close()
        Else
            MessageBox.Show("パスワードが違います。", "登録エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub cmdTrial_Click(sender As Object, e As EventArgs) Handles cmdTrial.Click
        intUserComplet = 0
        Me.Close()
    End Sub

    Private Sub cmdEnd_Click(sender As Object, e As EventArgs) Handles cmdEnd.Click
        intUserComplet = -1
        Me.Close()
    End Sub

    Private Sub lnkMember_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkMember.LinkClicked
        Process.Start(strMemberHP)
    End Sub
End Class
