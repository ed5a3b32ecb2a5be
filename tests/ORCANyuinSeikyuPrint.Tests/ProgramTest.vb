''' <summary>
''' Each test starts from what a user has after setting the program up: the INI beside the exe
''' holds ORCA settings for the local PostgreSQL stand-in (user orca, 5 digits) and nothing else,
''' the sample bills are loaded, and no window of an earlier test is open.
''' </summary>
Public MustInherit Class ProgramTest
    Protected Shared ReadOnly IniFile As String = Get_AppPath2() & "\" & Get_AppExeName2() & ".ini"

    Protected Sub New(Optional withOrcaSettings As Boolean = True)
        Ui.Run(Sub()
                   For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                       f.Close()
                   Next
                   If NpgsqlConn IsNot Nothing Then NpgsqlConn.Close()
                   If NpgsqlConn2 IsNot Nothing Then NpgsqlConn2.Close()
                   NpgsqlDataRdr = Nothing
               End Sub)
        IO.File.Delete(IniFile)
        If withOrcaSettings Then
            WritePrivateProfileString("ORCA", "IPAddress", "localhost", IniFile)
            WritePrivateProfileString("ORCA", "KanjyaKeta", "5", IniFile)
            WritePrivateProfileString("ORCA", "DBID", "orca", IniFile)
            WritePrivateProfileString("ORCA", "DBPass", "orca", IniFile)
        End If
        Using conn As New Npgsql.NpgsqlConnection("Host=localhost;Database=orca;Username=orca;Password=orca"),
              cmd As New Npgsql.NpgsqlCommand(IO.File.ReadAllText(IO.Path.Combine(Get_AppPath2(), "orca_sample.sql")), conn)
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>frmMain's default instance, opened as the program opens it, trial continued.</summary>
    Protected Function OpenMain() As frmMain
        Dim main As frmMain = Nothing
        Ui.Run(Sub()
                   main = Global.ORCA_NyuinSeikyu_Print.My.MyProject.Forms.frmMain
                   main.Show()
               End Sub, Ui.Click("cmdTrial"))
        Return main
    End Function

    ''' <summary>Searches 2026/11/01 to 2026/11/30 on the main window, as typed by a user.</summary>
    Protected Sub Search(main As frmMain, Optional patient As String = "", Optional data As String = "", Optional byPatient As Boolean = False)
        Ui.Run(Sub()
                   main.txtSDay1.Value = #11/1/2026#
                   main.txtSDay2.Value = #11/30/2026#
                   main.txtSCode.Text = patient
                   main.cmbSData.Text = data
                   main.optPtNum.Checked = byPatient
                   main.optKana.Checked = Not byPatient
                   main.cmdSearch.PerformClick()
               End Sub)
    End Sub

    ''' <summary>A grid column's values, top to bottom.</summary>
    Protected Function Column(main As frmMain, index As Integer) As List(Of String)
        Return Ui.Read(Function() main.dgvData.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(index).FormattedValue)).ToList())
    End Function
End Class
