''' <summary>
''' Each test starts from what a user has after setting the program up: the INI beside the exe
''' holds ORCA settings for the local PostgreSQL stand-in (user orca, 5 digits) and nothing else,
''' the sample bills are loaded, and no window of an earlier test is open.
''' </summary>
Public MustInherit Class ProgramTest
    Protected Shared ReadOnly IniFile As String = Get_IniFile()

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
        Sql(IO.File.ReadAllText(IO.Path.Combine(Get_AppPath2(), "orca_sample.sql")))
    End Sub

    ''' <summary>Runs SQL on the ORCA stand-in, as ORCA's own changes to its data would.</summary>
    Protected Shared Sub Sql(text As String)
        Using conn As New Npgsql.NpgsqlConnection("Host=localhost;Database=orca;Username=orca;Password=orca"),
              cmd As New Npgsql.NpgsqlCommand(text, conn)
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

    ''' <summary>印字位置設定 > 初期化, as a user does before the first print.</summary>
    Protected Sub ResetPrintPositions(main As frmMain)
        Ui.Run(Sub() main.mnuToolPrintFormat.PerformClick(), Ui.Click("cmdInitial"), Ui.Click("cmdCancel"))
    End Sub

    ''' <summary>Clicks a print button and returns the preview's viewer as the bills left it.</summary>
    Protected Function Print(button As Button) As AdvanceSoftware.VBReport8.ViewerControl
        Dim viewer As AdvanceSoftware.VBReport8.ViewerControl = Nothing
        Ui.Run(Sub() button.PerformClick(),
               Sub(f)
                   viewer = CType(f, frmPrint).ViewerControl1
                   f.Close()
               End Sub)
        Return viewer
    End Function

    ''' <summary>The bill pages of the workbook that the viewer shows.</summary>
    Protected Shared Function Pages(viewer As AdvanceSoftware.VBReport8.ViewerControl) As NPOI.SS.UserModel.IWorkbook
        Using fs = IO.File.OpenRead(viewer.Document.FilePath)
            Return New NPOI.HSSF.UserModel.HSSFWorkbook(fs)
        End Using
    End Function

    Protected Shared Function Value(sheet As NPOI.SS.UserModel.ISheet, address As String) As String
        Dim ref As New NPOI.SS.Util.CellReference(address)
        Return sheet.GetRow(ref.Row)?.GetCell(ref.Col)?.StringCellValue
    End Function
End Class
