''' <summary>
''' Shows the main search window for billing records read from a PostgreSQL database through Npgsql,
''' and prepares chosen rows for invoice printing. On load it shows a pass dialog, loads settings,
''' opens two shared connections and builds a fixed 52-column grid. The search button builds one SQL
''' statement from the date range, patient number, billing type and sort option, and Set_Data fills
''' one grid row per returned record. The print buttons leave a row range in the shared fields
''' intPrintRowStart and intPrintRowEnd and open frmPrint modally, while Set_Print_Data flattens one
''' grid row plus hospital and form settings into the shared strPrintData array. Column positions
''' tie these parts together: Set_Grid defines them, Set_Data writes them and Set_Print_Data reads
''' them, so all three must change together.
''' </summary>
Public Class frmMain
	Private Sub cmdEnd_Click(sender As Object, e As EventArgs) Handles cmdEnd.Click
		Me.Close()
	End Sub

	''' <summary>
	''' Prints every row by leaving the full 0-based range in the shared fields before frmPrint
	''' opens. The early exit on an empty grid keeps intPrintRowEnd from becoming -1.
	''' </summary>
	Private Sub cmdPrint_Click(sender As Object, e As EventArgs) Handles cmdPrint.Click
		If dgvData.Rows.Count = 0 Then Exit Sub
		intPrintRowStart = 0
		intPrintRowEnd = dgvData.Rows.Count - 1

		Dim frmPri As New frmPrint
		frmPri.ShowInTaskbar = False
		frmPri.ShowDialog(Me)
		' A form shown with ShowDialog is not disposed when it closes, so it is disposed here once
		' the dialog returns.
		frmPri.Dispose()
	End Sub

    Private Sub cmdPrintTandoku_Click(sender As Object, e As EventArgs) Handles cmdPrintTandoku.Click
        Dim intRow As Integer = 0
        If dgvData.Rows.Count = 0 Then Exit Sub

        ' CurrentCellAddress.Y is the row index of the current cell, so start and end get the same
        ' value and the print range is that single row. With three rows and the cursor on the
        ' second, both fields become 1.
        intRow = dgvData.CurrentCellAddress.Y
        intPrintRowStart = intRow
        intPrintRowEnd = intRow

        Dim frmPri As New frmPrint
        frmPri.ShowInTaskbar = False
        frmPri.ShowDialog(Me)
        frmPri.Dispose()

    End Sub

    ''' <summary>
    ''' Builds the search statement in four parts (select list, joins, filter, order) and passes
    ''' their concatenation to Set_Data. Set_Data clears and refills the grid and updates the result
    ''' count in GroupBox2's caption.
    ''' </summary>
    Private Sub cmdSearch_Click(sender As Object, e As EventArgs) Handles cmdSearch.Click
		Try
            GroupBox2.Text = "検索結果"

            Dim strSQL As String, strFROM As String, strWHERE As String, strORDER As String
			Dim intRtn As Integer, strDateF As String, strDateT As String, strKanjyaNum As String

            ' The date pickers' text has its slashes removed, so yyyy/MM/dd text becomes an
            ' 8-digit yyyyMMdd string. That string is then compared as quoted text against
            ' skyedymd.
            strDateF = txtSDay1.Text.Replace("/", "")
            strDateT = txtSDay2.Text.Replace("/", "")


            ' DISTINCT removes rows that are repeated when the joins match more than once. The two
            ' insurance name parts are joined with PostgreSQL's || operator into one HokenName
            ' column, which Set_Data reads as hokenname.
            strSQL = "SELECT DISTINCT tbl_ptnum.ptnum, tbl_ptinf.kananame, tbl_ptinf.name, tbl_ptinf.sex, tbl_ptinf.birthday, tbl_pthkninf.hknjanum,tbl_ptinf.home_post,tbl_ptinf.home_adrs,tbl_ptinf.Home_banti,tbl_ptinf.condition_3,tbl_ptinf.renraku_name,tbl_ptinf.renraku_post,tbl_ptinf.renraku_adrs,tbl_ptinf.renraku_banti, tbl_syunou_main.*, " & " tbl_syunou_nyuin.rmsagaku, tbl_syunou_nyuin.rmsagaku_tax_sai,tbl_syunou_nyuin.syuskj_ryoyohi, tbl_syunou_nyuin.syuskj_ftn,tbl_syunou_nyuin.ryoyohi_life,tbl_syunou_nyuin.skymoney_life_kei,tbl_hkncombi.syu_tanseidoname || tbl_hkncombi.koh1_tanseidoname AS HokenName,tbl_hkncombi.nyu_kftnrate,tbl_syunou_nyuin.byotonum,tbl_syunou_nyuin.roomnum"
            ' The LEFT JOIN to tbl_syunou_nyuin keeps billing rows that have no matching detail
            ' row, and leaves those detail columns null. hkncombinum is cast to integer so it can
            ' be compared with tbl_hkncombi's numeric key. The final LEFT JOIN keeps rows that
            ' have no insurer record.
            strFROM = " FROM (((tbl_syunou_main LEFT JOIN tbl_syunou_nyuin ON (tbl_syunou_main.hospnum = tbl_syunou_nyuin.hospnum) AND (tbl_syunou_main.denpnum = tbl_syunou_nyuin.denpnum) AND (tbl_syunou_main.ptid = tbl_syunou_nyuin.ptid) AND (tbl_syunou_main.nyugaikbn = tbl_syunou_nyuin.nyugaikbn)) INNER JOIN (tbl_ptnum INNER JOIN tbl_ptinf ON (tbl_ptnum.hospnum = tbl_ptinf.hospnum) AND (tbl_ptnum.ptid = tbl_ptinf.ptid)) ON (tbl_syunou_main.hospnum = tbl_ptinf.hospnum) AND (tbl_syunou_main.ptid = tbl_ptinf.ptid)) INNER JOIN tbl_hkncombi ON (tbl_syunou_main.hospnum = tbl_hkncombi.hospnum) AND (tbl_syunou_main.ptid = tbl_hkncombi.ptid) AND (cast(tbl_syunou_main.hkncombinum as integer) = tbl_hkncombi.hkncombinum)) LEFT JOIN tbl_pthkninf ON (tbl_hkncombi.hknid = tbl_pthkninf.hknid) AND (tbl_hkncombi.ptid = tbl_pthkninf.ptid)"

            ' Only rows with nyugaikbn '1' and denpjtikbn other than '3' are kept, and the billing
            ' end date (skyedymd) must fall within the inclusive range of the two pickers.
            strWHERE = " WHERE tbl_syunou_main.nyugaikbn='1' AND tbl_syunou_main.denpjtikbn<>'3' AND tbl_syunou_main.skyedymd>='" & strDateF & "' AND tbl_syunou_main.skyedymd<='" & strDateT & "'"
			If txtSCode.Text.Length > 0 Then
				' The typed code is first converted by Create_OrcaKanjyaCode. Its single quotes
				' are then doubled so the value stays inside the SQL string literal.
				strKanjyaNum = Create_OrcaKanjyaCode(txtSCode.Text)
				strWHERE = strWHERE & " AND tbl_ptnum.ptnum='" & Replace(strKanjyaNum, "'", "''") & "'"
			End If

			'データ選択
			If cmbSData.Text.Length > 0 Then
                ' The combo box text picks the createkbn value: '2' for 入院請求のみ and '1' for 退院請求のみ.
                ' Any other non-empty text adds no createkbn condition at all.
                Select Case cmbSData.Text
                    Case "入院請求のみ"
                        strWHERE = strWHERE & " AND tbl_syunou_main.createkbn='2'"
                    Case "退院請求のみ"
                        strWHERE = strWHERE & " AND tbl_syunou_main.createkbn='1'"
                End Select
            Else
                ' An empty combo box limits the results to both billing kinds, createkbn '1' or
                ' '2'.
                strWHERE &= " AND (tbl_syunou_main.createkbn='1' or tbl_syunou_main.createkbn='2') "
            End If

			' Sorts by the kana name when the kana option is checked, and by patient number in
			' every other case.
			If optKana.Checked = True Then
				strORDER = " ORDER BY kananame"
			Else
				strORDER = " ORDER BY ptnum"
			End If

			' The return code of Set_Data is not checked. An exception thrown while the statement
			' is being built falls into the empty Catch below and ends the search without any
			' message.
			intRtn = Set_Data(strSQL & strFROM & strWHERE & strORDER)
			Exit Sub
		Catch ex As Exception
		End Try
	End Sub

	''' <summary>
	''' Startup order matters: the pass dialog and licence state are handled first, then settings
	''' are loaded, then the connection string is built and the connections opened, and only then is
	''' the grid built.
	''' </summary>
	Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles Me.Load
		Dim intRtn As Integer = 0
        Dim strComLine As String

        Cursor.Current = Cursors.WaitCursor
		Try
			' These shared values are set before the pass dialog is shown.
			intFreeDay = 25
			strProductID1 = "U"
			strProductID2 = "K"
			intPassHoushiki = 1
			strMemberHP = "http://www.vendor-site.example/pass/2017/member_orca_nyuinseikyu_print.htm"
			' Shown modally, so the rest of the startup waits until the pass dialog closes.
			Dim frmPass As New frmKariPass7
			frmPass.ShowInTaskbar = False
            frmPass.ShowDialog(Me)
            frmPass.Dispose()

            ' If the command-line argument, after trimming, equals the literal checked below,
            ' intUserComplet is set to 1 before the checks that follow.
            strComLine = Get_CommandLine()
            If strComLine.Length > 0 Then
                If strComLine.Trim = "Debug55" Then
                    intUserComplet = 1
                End If
            End If

            ' intUserComplet controls startup. -1 ends the program at once through End, which
            ' skips the form's normal closing events. 0 appends the trial label to the title. Any
            ' other value leaves the title unchanged.
            If intUserComplet = -1 Then End
            If intUserComplet = 0 Then
                Me.Text = Me.Text & " - 試用中"
            End If
            ' All three date pickers start at today. A search made without changes therefore
            ' covers only billing rows that end today.
            txtSDay1.Value = Date.Today
            txtSDay2.Value = Date.Today
			txtPrintDay.Value = Date.Today

			' Both return codes are ignored. These calls run before the connection string is built
			' and before Set_Grid creates the columns.
			intRtn = Get_Sys()
			intRtn = Get_Sys_ORCA2()

			' The manual menu item is enabled only if manual.pdf exists in the Get_AppPath2 folder
			' when the program starts.
			mnuHelpManual.Enabled = System.IO.File.Exists(Get_AppPath2() & "\manual.pdf")

			intRtn = Log_Write("情報", "起動しました。(引数=" & strStartUpCommand & ")")

			'初回起動時
			If strORCAIPAddress.Length = 0 Then
				' The connection settings dialog is shown here, before Create_Connection_Npgsql
				' runs, so that first-run settings can be entered before any connection is
				' attempted.
				MessageBox.Show("ORCAの接続設定を行って下さい。", "初回起動", MessageBoxButtons.OK, MessageBoxIcon.Information)
				frmORCADB7.ShowDialog(Me)
			End If


			' Both connections and both commands are stored in shared fields and use the same
			' connection string. They stay open after the form finishes loading.
			strNpgsqlConnection = Create_Connection_Npgsql()
            NpgsqlConn = New Npgsql.NpgsqlConnection(strNpgsqlConnection)
            NpgsqlConn2 = New Npgsql.NpgsqlConnection(strNpgsqlConnection)
            NpgsqlCmd = New Npgsql.NpgsqlCommand
            NpgsqlCmd2 = New Npgsql.NpgsqlCommand

            ' If either Open fails, control jumps to the Catch, and Set_Grid and the department
            ' load are skipped. The grid then has no columns.
            NpgsqlConn.Open()
            NpgsqlConn2.Open()

            ' Set_Grid adds columns each time it runs, so it is called only once, here.
            intRtn = Set_Grid()

            intORCAKaCount = ORCA_Get_Ka_Data()
		Catch ex As Exception
			' The exception message is searched for the connection-failure text. Only in that case
			' is NpgsqlConnOpen set to False and the connection warning shown. Any other error
			' shows its raw message.
			If ex.Message.IndexOf("接続の確立に失敗") > 0 Then
				MessageBox.Show("ORCAに接続できません。", "ORCA接続エラー", MessageBoxButtons.OK, MessageBoxIcon.Warning)
				NpgsqlConnOpen = False
			Else
				MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Warning)
			End If
		End Try
	End Sub

	Private Sub mnuHelpAbout_Click(sender As Object, e As EventArgs) Handles mnuHelpAbout.Click
		Dim frmAbout As New frmAbout2
		frmAbout.ShowInTaskbar = False
		frmAbout.ShowDialog(Me)
		frmAbout.Dispose()

	End Sub

	Private Sub mnuHelpManual_Click(sender As Object, e As EventArgs) Handles mnuHelpManual.Click
		' Process.Start opens the PDF with whatever program the system associates with that file
		' type.
		System.Diagnostics.Process.Start(Get_AppPath2() & "\manual.pdf")
	End Sub

	Private Sub mnuHelpVerUp_Click(sender As Object, e As EventArgs) Handles mnuHelpVerUp.Click
		Dim intRtn As Integer = 0

		' Update_Mode_Web chooses between the web update routine and the local one. The update URL
		' is set only on the web path, just before Auto_Update7 is called.
		If Update_Mode_Web() = True Then
			strUpdateURL = "http://www.vendor-site.example/update/2017/ORCA_NyuinSeikyu_Print.html"
			intRtn = Auto_Update7(1)
		Else
			intRtn = Auto_Update7_Local(1)
		End If
	End Sub

	Private Sub mnuFileEnd_Click(sender As Object, e As EventArgs) Handles mnuFileEnd.Click
		Me.Close()
	End Sub

	Private Sub mnuToolOption_Click(sender As Object, e As EventArgs) Handles mnuToolOption.Click
		' Like the other menu dialogs, the options form is shown modally, owned by this form, and
		' disposed once it returns.
		Dim frmOpt As New frmOption
		frmOpt.ShowInTaskbar = False
		frmOpt.ShowDialog(Me)
		frmOpt.Dispose()

	End Sub

	Private Sub mnuToolORCA_Click(sender As Object, e As EventArgs) Handles mnuToolORCA.Click
		Dim frmORCA As New frmORCADB7
		frmORCA.ShowInTaskbar = False
		frmORCA.ShowDialog(Me)
		frmORCA.Dispose()
	End Sub

	Private Sub mnuToolPrintFormat_Click(sender As Object, e As EventArgs) Handles mnuToolPrintFormat.Click
        Dim frmFormat As New frmPrintFormat
        frmFormat.ShowInTaskbar = False
        frmFormat.ShowDialog(Me)
        frmFormat.Dispose()
	End Sub


	''' <summary>
	''' Clears the grid, runs the statement through Execute_QueryNpgSQL, and fills one row per
	''' record from the shared NpgsqlDataRdr. The column indices must match those built in Set_Grid.
	''' It returns 0 on success, and otherwise keeps 0 from its initialization after showing the
	''' error.
	''' </summary>
	Private Function Set_Data(strWWSQL As String) As Integer
		Dim intRtn As Integer = 0
		Dim i As Integer = 0
		Dim intGrid As Integer = 0
		Dim intHCount As Integer = 0

		Dim strWork1 As String, strWork3 As String

        Try
            Cursor.Current = Cursors.WaitCursor

            ' Hiding the grid during changes avoids repainting it after each row is removed or
            ' added.
            With dgvData
                .Visible = False

                If .Rows.Count > 0 Then
                    ' The upper bound of a For loop is evaluated once, so this loop runs once per
                    ' original row. Each pass removes the current first row: with 5 rows, index 0
                    ' is removed five times.
                    For i = 1 To .Rows.Count
                        .Rows.RemoveAt(0)
                    Next
                End If

                .Visible = True
            End With

            ' Execute_QueryNpgSQL's return code is not checked. The results are read through the
            ' shared NpgsqlDataRdr, and a Nothing reader or one with no rows leaves the grid empty
            ' with a count of 0.
            intRtn = Execute_QueryNpgSQL(strWWSQL, 1)
            If NpgsqlDataRdr IsNot Nothing Then
				If NpgsqlDataRdr.HasRows() Then
					' Starts at -1 so the first increment gives 0, the index of the row that
					' Rows.Add has just created.
					intGrid = -1
					intHCount = 0

					With dgvData
						.Visible = False

						' Read returns False after the last record, which ends the loop.
						Do Until NpgsqlDataRdr.Read = False
							intGrid = intGrid + 1

							.Rows.Add()
							.Rows(intGrid).Cells(0).Value = NpgsqlDataRdr.Item("ptnum").ToString().Trim()   '患者番号
							.Rows(intGrid).Cells(1).Value = NpgsqlDataRdr.Item("name").ToString().Trim()   '患者名
							.Rows(intGrid).Cells(2).Value = NpgsqlDataRdr.Item("kananame").ToString().Trim()   'フリガナ
							' Sex code "2" shows 女. Every other value, including an empty one,
							' shows 男.
							strWork1 = "男"
							If NpgsqlDataRdr.Item("sex").ToString = "2" Then
								strWork1 = "女"
							End If
							.Rows(intGrid).Cells(3).Value = strWork1   '性別
							' Birth dates go through Convert_ORCADate_Wareki2. The billing dates
							' below use Convert_ORCADate.
							strWork1 = Convert_ORCADate_Wareki2(NpgsqlDataRdr.Item("birthday").ToString())
							.Rows(intGrid).Cells(4).Value = strWork1   '生年月日

							' createkbn "1" is shown as 退院請求 and every other value as 入院請求. This
							' is the same mapping the search filter uses.
							strWork3 = "入院請求"
							If NpgsqlDataRdr.Item("createkbn").ToString.Trim = "1" Then
								strWork3 = "退院請求"
							End If

                            .Rows(intGrid).Cells(5).Value = strWork3           '区分
                            .Rows(intGrid).Cells(6).Value = NpgsqlDataRdr.Item("hknjanum").ToString().Trim() '保険者No


                            .Rows(intGrid).Cells(7).Value = NpgsqlDataRdr.Item("hokenname").ToString().Trim() '保険

                            ' Columns 8 and 9 hold the billing start and end dates. Set_Print_Data
                            ' joins them with ～ to form the billing period.
                            .Rows(intGrid).Cells(8).Value = Convert_ORCADate(NpgsqlDataRdr.Item("skystymd").ToString().Trim()) '請求自
                            .Rows(intGrid).Cells(9).Value = Convert_ORCADate(NpgsqlDataRdr.Item("skyedymd").ToString().Trim())           '請求至

                            ' Columns 10 to 24 hold one point total per treatment category, and
                            ' column 25 holds the overall total. Set_Print_Data copies these
                            ' columns in this order.
                            .Rows(intGrid).Cells(10).Value = NpgsqlDataRdr.Item("ssu_hknten")
                            .Rows(intGrid).Cells(11).Value = NpgsqlDataRdr.Item("sdo_hknten")
                            .Rows(intGrid).Cells(12).Value = NpgsqlDataRdr.Item("ztk_hknten")
                            .Rows(intGrid).Cells(13).Value = NpgsqlDataRdr.Item("tyk_hknten")
                            .Rows(intGrid).Cells(14).Value = NpgsqlDataRdr.Item("csy_hknten")
                            .Rows(intGrid).Cells(15).Value = NpgsqlDataRdr.Item("syc_hknten")
                            .Rows(intGrid).Cells(16).Value = NpgsqlDataRdr.Item("sjt_hknten")
                            .Rows(intGrid).Cells(17).Value = NpgsqlDataRdr.Item("msi_hknten")
                            .Rows(intGrid).Cells(18).Value = NpgsqlDataRdr.Item("kns_hknten")
                            .Rows(intGrid).Cells(19).Value = NpgsqlDataRdr.Item("gzu_hknten")
                            .Rows(intGrid).Cells(20).Value = NpgsqlDataRdr.Item("etc_hknten")
                            .Rows(intGrid).Cells(21).Value = NpgsqlDataRdr.Item("ssn_hknten")
                            .Rows(intGrid).Cells(22).Value = NpgsqlDataRdr.Item("hou_hknten")
                            .Rows(intGrid).Cells(23).Value = NpgsqlDataRdr.Item("byr_hknten")
                            .Rows(intGrid).Cells(24).Value = NpgsqlDataRdr.Item("nyn_hknten")
                            .Rows(intGrid).Cells(25).Value = NpgsqlDataRdr.Item("total_hknten")

                            .Rows(intGrid).Cells(26).Value = NpgsqlDataRdr.Item("hkntekmoney")        '保険負担金

                            .Rows(intGrid).Cells(27).Value = NpgsqlDataRdr.Item("syuskj_ryoyohi")        '食事療養費

                            .Rows(intGrid).Cells(28).Value = NpgsqlDataRdr.Item("ryoyohi_life")        '生活療養

                            .Rows(intGrid).Cells(29).Value = NpgsqlDataRdr.Item("syuskj_ftn")        '食事負担

                            .Rows(intGrid).Cells(30).Value = NpgsqlDataRdr.Item("skymoney_life_kei")        '生活負担

                            ' Each of the ten self-pay columns holds an amount plus its own tax
                            ' column, so 1000 and 100 are stored as 1100. The addition is
                            ' late-bound on the reader's Object values.
                            .Rows(intGrid).Cells(31).Value = NpgsqlDataRdr.Item("jihi_1") + NpgsqlDataRdr.Item("jihi_1_tax")   '自費１
							.Rows(intGrid).Cells(32).Value = NpgsqlDataRdr.Item("jihi_2") + NpgsqlDataRdr.Item("jihi_2_tax")   '自費2
							.Rows(intGrid).Cells(33).Value = NpgsqlDataRdr.Item("jihi_3") + NpgsqlDataRdr.Item("jihi_3_tax")   '自費3
							.Rows(intGrid).Cells(34).Value = NpgsqlDataRdr.Item("jihi_4") + NpgsqlDataRdr.Item("jihi_4_tax")   '自費4
							.Rows(intGrid).Cells(35).Value = NpgsqlDataRdr.Item("jihi_5") + NpgsqlDataRdr.Item("jihi_5_tax")   '自費5
							.Rows(intGrid).Cells(36).Value = NpgsqlDataRdr.Item("jihi_6") + NpgsqlDataRdr.Item("jihi_6_tax")   '自費6
							.Rows(intGrid).Cells(37).Value = NpgsqlDataRdr.Item("jihi_7") + NpgsqlDataRdr.Item("jihi_7_tax")   '自費7
							.Rows(intGrid).Cells(38).Value = NpgsqlDataRdr.Item("jihi_8") + NpgsqlDataRdr.Item("jihi_8_tax")   '自費8
							.Rows(intGrid).Cells(39).Value = NpgsqlDataRdr.Item("jihi_9") + NpgsqlDataRdr.Item("jihi_9_tax")   '自費9
							.Rows(intGrid).Cells(40).Value = NpgsqlDataRdr.Item("jihi_10") + NpgsqlDataRdr.Item("jihi_10_tax")   '自費10


							.Rows(intGrid).Cells(41).Value = NpgsqlDataRdr.Item("rmsagaku") '室料差額

							' The self-pay grand total likewise includes its tax, so column 42 is
							' jihi_total plus jihi_total_tax.
							.Rows(intGrid).Cells(42).Value = NpgsqlDataRdr.Item("jihi_total") + NpgsqlDataRdr.Item("jihi_total_tax")    '自費合計

							.Rows(intGrid).Cells(43).Value = NpgsqlDataRdr.Item("skymoney_tax_sai")   '消費税集計額


                            .Rows(intGrid).Cells(44).Value = NpgsqlDataRdr.Item("koh_ftn")        '公費負担額
                            .Rows(intGrid).Cells(45).Value = NpgsqlDataRdr.Item("chosei")        '調整額
                            .Rows(intGrid).Cells(46).Value = NpgsqlDataRdr.Item("skymoney")        '請求額
                            .Rows(intGrid).Cells(47).Value = NpgsqlDataRdr.Item("nyu_kftnrate")        '負担割
                            ' condition_3 "00" sends the invoice to the patient's home address and
                            ' name. Any other value uses the contact person's postcode, address
                            ' and name. In both cases the address and lot number are joined
                            ' without a separator.
                            If NpgsqlDataRdr.Item("condition_3").ToString = "00" Then
								'送付先情報(患者住所)
								.Rows(intGrid).Cells(48).Value = NpgsqlDataRdr.Item("home_post").ToString().Trim()
								.Rows(intGrid).Cells(49).Value = NpgsqlDataRdr.Item("home_adrs").ToString().Trim() & NpgsqlDataRdr.Item("Home_banti").ToString().Trim()
								.Rows(intGrid).Cells(50).Value = NpgsqlDataRdr.Item("name").ToString().Trim()
							Else
								'送付先情報(連絡先情報)
								.Rows(intGrid).Cells(48).Value = NpgsqlDataRdr.Item("renraku_post").ToString().Trim()
								.Rows(intGrid).Cells(49).Value = NpgsqlDataRdr.Item("renraku_adrs").ToString().Trim() & NpgsqlDataRdr.Item("renraku_banti").ToString().Trim()
								.Rows(intGrid).Cells(50).Value = NpgsqlDataRdr.Item("renraku_name").ToString().Trim()
							End If

							'病室情報
							strWork1 = NpgsqlDataRdr.Item("roomnum").ToString().Trim()
							' Mid from position 3 drops the first two characters of the room text,
							' so "AB0512" becomes "0512". If Is_Numeric accepts the rest, it is
							' stored as the integer 512. Otherwise the text is stored as it is.
							strWork3 = Mid(strWork1, 3)
							If Is_Numeric(strWork3) Then
								.Rows(intGrid).Cells(51).Value = Integer.Parse(strWork3)
							Else
								.Rows(intGrid).Cells(51).Value = strWork3
							End If

                            intHCount = intHCount + 1
                            ' DoEvents runs once per row so the window keeps processing messages
                            ' during long loads.
                            Application.DoEvents()
						Loop
						.Visible = True
					End With
					' The reader is closed only on the path where it had rows.
					NpgsqlDataRdr.Close()
				End If
			End If

			' intHCount is the number of rows added, so three records give the caption 検索結果  3件.
			GroupBox2.Text = "検索結果" & "  " & intHCount.ToString & "件"

            intRtn = 0
		Catch ex As Exception
			dgvData.Visible = True
			Cursor.Current = Cursors.Default
			' If the failure happened while a record was current, that record's patient number,
			' name, birth date and room text are shown first, so the failing row can be
			' identified. The exception message follows.
			If NpgsqlDataRdr IsNot Nothing AndAlso NpgsqlDataRdr.IsOnRow Then
				MessageBox.Show("患者情報:" & NpgsqlDataRdr.Item("ptnum").ToString().Trim() & "-" & NpgsqlDataRdr.Item("name").ToString().Trim() & " " & NpgsqlDataRdr.Item("birthday").ToString & vbCrLf & "病室情報=" & NpgsqlDataRdr.Item("roomnum").ToString().Trim(), "エラー患者情報(この画面をメール下さい)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
			End If
			MessageBox.Show(ex.Message, "エラー発生", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End Try

		' Runs after both success and error, restoring the cursor set at the start.
		Cursor.Current = Cursors.Default
		Return intRtn
	End Function

	''' <summary>
	''' Creates the 52 grid columns (indices 0 to 51) that Set_Data and Set_Print_Data address by
	''' position. It sets their formats, freezes the leftmost columns, turns off sorting and selects
	''' whole rows. It returns 0, or -1 after showing an error.
	''' </summary>
	Private Function Set_Grid() As Integer
		Dim i As Integer

		Cursor.Current = Cursors.WaitCursor

		Try
			With dgvData
				.Visible = False

				.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

				' Each column follows the same four steps: add it, set its header, width and
				' alignment. HeaderText replaces the header given to Add, which is why column 3
				' shows 性 rather than 性別.
				.Columns.Add("column1", "患者番号")
				.Columns(0).HeaderText = "患者番号"
				.Columns(0).Width = 90
				.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

				.Columns.Add("column2", "患者名")
				.Columns(1).HeaderText = "患者名"
				.Columns(1).Width = 140
				.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

				.Columns.Add("column3", "フリガナ")
				.Columns(2).HeaderText = "フリガナ"
				.Columns(2).Width = 140
				.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

				.Columns.Add("column4", "性別")
				.Columns(3).HeaderText = "性"
				.Columns(3).Width = 30
				.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

				.Columns.Add("column5", "生年月日")
				.Columns(4).HeaderText = "生年月日"
				.Columns(4).Width = 90
				.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

				.Columns.Add("column6", "区分")
				.Columns(5).HeaderText = "区分"
				.Columns(5).Width = 80
				.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

				.Columns.Add("column7", "保険者No")
				.Columns(6).HeaderText = "保険者No"
				.Columns(6).Width = 90
				.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight


                .Columns.Add("column8", "保険種別")
                .Columns(7).HeaderText = "保険種別"
                .Columns(7).Width = 120
                .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft


                .Columns.Add("column9", "請求自")
                .Columns(8).HeaderText = "請求自"
                .Columns(8).Width = 90
                .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                .Columns.Add("column10", "請求至")
                .Columns(9).HeaderText = "請求至"
                .Columns(9).Width = 90
                .Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                .Columns.Add("column11", "初再診料")
                .Columns(10).HeaderText = "初再診料"
                .Columns(10).Width = 90
                .Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column12", "医学管理等")
                .Columns(11).HeaderText = "医学管理等"
                .Columns(11).Width = 90
                .Columns(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column13", "在宅医療")
                .Columns(12).HeaderText = "在宅医療"
                .Columns(12).Width = 90
                .Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column14", "投薬")
                .Columns(13).HeaderText = "投薬"
                .Columns(13).Width = 90
                .Columns(13).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column15", "注射")
                .Columns(14).HeaderText = "注射"
                .Columns(14).Width = 90
                .Columns(14).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column16", "処置")
                .Columns(15).HeaderText = "処置"
                .Columns(15).Width = 90
                .Columns(15).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column17", "手術")
                .Columns(16).HeaderText = "手術"
                .Columns(16).Width = 90
                .Columns(16).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column18", "麻酔")
                .Columns(17).HeaderText = "麻酔"
                .Columns(17).Width = 90
                .Columns(17).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column19", "検査")
                .Columns(18).HeaderText = "検査"
                .Columns(18).Width = 90
                .Columns(18).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column20", "画像診断")
                .Columns(19).HeaderText = "画像診断"
                .Columns(19).Width = 90
                .Columns(19).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column21", "リハビリ")
                .Columns(20).HeaderText = "リハビリ"
                .Columns(20).Width = 90
                .Columns(20).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column22", "精神科療法")
                .Columns(21).HeaderText = "精神科療法"
                .Columns(21).Width = 90
                .Columns(21).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column23", "放射線治療")
                .Columns(22).HeaderText = "放射線治療"
                .Columns(22).Width = 90
                .Columns(22).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column24", "病理診断")
                .Columns(23).HeaderText = "病理診断"
                .Columns(23).Width = 90
                .Columns(23).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column25", "入院")
                .Columns(24).HeaderText = "入院"
                .Columns(24).Width = 90
                .Columns(24).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column26", "保険点数")
                .Columns(25).HeaderText = "保険点数"
                .Columns(25).Width = 90
                .Columns(25).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column27", "保険負担金")
                .Columns(26).HeaderText = "保険負担金"
                .Columns(26).Width = 90
                .Columns(26).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight


                .Columns.Add("column28", "食事療養費")
                .Columns(27).HeaderText = "食事療養費"
                .Columns(27).Width = 90
                .Columns(27).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight


                .Columns.Add("column29", "生活療養")
                .Columns(28).HeaderText = "生活療養"
                .Columns(28).Width = 90
                .Columns(28).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight


                .Columns.Add("column30", "食事負担")
                .Columns(29).HeaderText = "食事負担"
                .Columns(29).Width = 105
                .Columns(29).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight


                .Columns.Add("column31", "生活負担")
                .Columns(30).HeaderText = "生活負担"
                .Columns(30).Width = 105
                .Columns(30).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight


                .Columns.Add("column32", "自費1")
                ' The ten self-pay headers come from strJihiName(1) to strJihiName(10) when the
                ' grid is built. Later changes to those names do not reach the headers until the
                ' grid is built again.
                .Columns(31).HeaderText = strJihiName(1)
                .Columns(31).Width = 90
                .Columns(31).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column33", "自費2")
                .Columns(32).HeaderText = strJihiName(2)
                .Columns(32).Width = 90
                .Columns(32).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column34", "自費3")
                .Columns(33).HeaderText = strJihiName(3)
                .Columns(33).Width = 90
                .Columns(33).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column35", "自費4")
                .Columns(34).HeaderText = strJihiName(4)
                .Columns(34).Width = 90
                .Columns(34).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column36", "自費5")
                .Columns(35).HeaderText = strJihiName(5)
                .Columns(35).Width = 90
                .Columns(35).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column37", "自費6")
                .Columns(36).HeaderText = strJihiName(6)
                .Columns(36).Width = 90
                .Columns(36).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column38", "自費7")
                .Columns(37).HeaderText = strJihiName(7)
                .Columns(37).Width = 90
                .Columns(37).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column39", "自費8")
                .Columns(38).HeaderText = strJihiName(8)
                .Columns(38).Width = 90
                .Columns(38).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column40", "自費9")
                .Columns(39).HeaderText = strJihiName(9)
                .Columns(39).Width = 90
                .Columns(39).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column41", "自費10")
                .Columns(40).HeaderText = strJihiName(10)
                .Columns(40).Width = 90
                .Columns(40).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight


                .Columns.Add("column42", "室料差額")
                .Columns(41).HeaderText = "室料差額"
                .Columns(41).Width = 90
                .Columns(41).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column43", "自費合計")
                .Columns(42).HeaderText = "自費合計"
                .Columns(42).Width = 90
                .Columns(42).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column44", "消費税")
                .Columns(43).HeaderText = "消費税"
                .Columns(43).Width = 90
                .Columns(43).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column45", "公費負担")
                .Columns(44).HeaderText = "公費負担"
                .Columns(44).Width = 90
                .Columns(44).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column46", "調整金")
                .Columns(45).HeaderText = "調整金"
                .Columns(45).Width = 90
                .Columns(45).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns.Add("column47", "請求金額")
                .Columns(46).HeaderText = "請求金額"
                .Columns(46).Width = 90
                .Columns(46).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight


                .Columns.Add("column48", "負担割")
                .Columns(47).HeaderText = "負担割"
                .Columns(47).Width = 90
                .Columns(47).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight


                .Columns.Add("column49", "郵便番号")
				' The displayed header 郵便番 replaces the 郵便番号 given to Add.
				.Columns(48).HeaderText = "郵便番"
				.Columns(48).Width = 70
				.Columns(48).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

				.Columns.Add("column50", "住所")
				.Columns(49).HeaderText = "住所"
				.Columns(49).Width = 170
                .Columns(49).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

                .Columns.Add("column51", "送付先名")
                .Columns(50).HeaderText = "送付先名"
                .Columns(50).Width = 140
                .Columns(50).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

                .Columns.Add("column52", "病室情報")
				.Columns(51).HeaderText = "病室情報"
				.Columns(51).Width = 100
                .Columns(51).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

                'データをカンマ区切る
                For i = 10 To 47 - 1
					' The loop runs for columns 10 to 46, so the points and money columns show
					' thousands separators, for example 12345 as 12,345. Column 47, the burden
					' rate, is left unformatted.
					.Columns(i).DefaultCellStyle.Format = "#,##0"
                Next

				'列固定
				.Columns(1).Frozen = True
			End With

			' Column 1 is frozen just above, which also keeps column 0 fixed when scrolling
			' sideways. Sorting is turned off on every column, so row indices stay in query order
			' for the print range.
			Dim column As DataGridViewColumn
			For Each column In dgvData.Columns
				column.SortMode = DataGridViewColumnSortMode.NotSortable
			Next

			' Full-row selection means the current cell's row is the row the single-print button
			' prints.
			dgvData.SelectionMode = DataGridViewSelectionMode.FullRowSelect

			dgvData.Visible = True

			Return 0

        Catch ex As Exception
			MessageBox.Show(ex.Message, "エラー発生", MessageBoxButtons.OK, MessageBoxIcon.Warning)
			Return -1
		End Try

	End Function

	''' <summary>
	''' Fills strPrintData from form settings and from grid row intWRow (0-based) for one invoice,
	''' and always returns 0. Grid values are copied as their trimmed text, and only the billing
	''' amount is reformatted.
	''' </summary>
	Private Function Set_Print_Data(intWRow As Integer) As Integer
		Dim i As Integer = 0
		Dim col As Integer = 0

		'１次配列クリア
		For i = 1 To 100
			' Entries 1 to 100 are reset to empty before each row, so no value from a previous
			' invoice remains. Index 0 is not touched.
			strPrintData(i) = ""
		Next

		'発行日
        strPrintData(2) = Format(txtPrintDay.Value, "yyyy年M月d日")

        '医療福祉機関情報
        strPrintData(3) = strHospZip
        ' Slots 3 to 6 take the hospital's postcode, address, name and phone number from shared
        ' fields.
        strPrintData(4) = strHospAdd
        strPrintData(5) = strHospName
        strPrintData(6) = strHospTel

        '請求書のタイトル
        strPrintData(10) = strTitle

        '振込先情報
        strPrintData(15) = strKozaInfo
        ' Slots 15 and 16 take the bank account and transfer guidance text, and slot 18 takes the
        ' comment box text.
        strPrintData(16) = strKouzaFurikaeAnnai

        'コメント
        strPrintData(18) = txtComment.Text

        'ラベル
        For i = 1 To 10
            ' The self-pay labels go into the even slots 50 to 68: i=1 gives 50 and i=10 gives 68.
            ' Their amounts fill the odd slot right after each label.
            col = (i - 1) * 2 + 50
            strPrintData(col) = strJihiName(i)
        Next

        With dgvData
			'患者番号
			strPrintData(1) = .Rows(intWRow).Cells(0).Value.ToString().Trim()

            '送付先情報_郵便番号
            strPrintData(7) = .Rows(intWRow).Cells(48).Value.ToString().Trim()
            '送付先情報_住所
            strPrintData(8) = .Rows(intWRow).Cells(49).Value.ToString().Trim()
            '送付先情報_名称
            strPrintData(9) = .Rows(intWRow).Cells(50).Value.ToString().Trim()

            '患者名
            strPrintData(11) = .Rows(intWRow).Cells(1).Value.ToString().Trim()
			'請求対象期間
			strPrintData(12) = .Rows(intWRow).Cells(8).Value.ToString().Trim() & "～" & .Rows(intWRow).Cells(9).Value.ToString().Trim()
			'請求金額
			strPrintData(13) = Format(.Rows(intWRow).Cells(46).Value, "#,##0")

            ' Slot 13 holds the billing amount formatted with thousands separators, for example
            ' 12345 as 12,345. Slot 81 below holds the same cell as plain text.
            strPrintData(14) = .Rows(intWRow).Cells(7).Value.ToString().Trim() '保険種別

            '病室情報
            strPrintData(17) = .Rows(intWRow).Cells(51).Value.ToString().Trim()


            '内訳
            For i = 10 To 24
                ' Grid columns 10 to 24 go to the odd slots 19 to 47: column 10 gives 19 and
                ' column 24 gives 47. The even slots between them are left empty.
                col = (i - 10) * 2 + 19
                strPrintData(col) = .Rows(intWRow).Cells(i).Value.ToString().Trim()

            Next
            ' The overall point total (column 25) goes to slot 49, right after the last category
            ' slot.
            strPrintData(49) = .Rows(intWRow).Cells(25).Value.ToString().Trim()

            '自費
            For i = 31 To 40
                ' Self-pay columns 31 to 40 go to the odd slots 51 to 69, each right after its
                ' label slot. Column 31 gives 51 and column 40 gives 69.
                col = (i - 31) * 2 + 51
                strPrintData(col) = .Rows(intWRow).Cells(i).Value.ToString().Trim()
            Next
            ' Slots 70 to 82 take the remaining amounts in a fixed order that does not follow the
            ' grid's column order. The consumption tax total (column 43) is written to both slot
            ' 72 and slot 82.
            strPrintData(70) = .Rows(intWRow).Cells(41).Value.ToString().Trim() '室料差額
            strPrintData(71) = .Rows(intWRow).Cells(42).Value.ToString().Trim() '自費
            strPrintData(72) = .Rows(intWRow).Cells(43).Value.ToString().Trim() '消費税集計額
            strPrintData(73) = .Rows(intWRow).Cells(27).Value.ToString().Trim() '食事療養費
            strPrintData(74) = .Rows(intWRow).Cells(29).Value.ToString().Trim() '食事負担金
            strPrintData(75) = .Rows(intWRow).Cells(28).Value.ToString().Trim() '生活療養費
            strPrintData(76) = .Rows(intWRow).Cells(30).Value.ToString().Trim() '生活負担金
            strPrintData(77) = .Rows(intWRow).Cells(47).Value.ToString().Trim() '一部負担率
            strPrintData(78) = .Rows(intWRow).Cells(26).Value.ToString().Trim() '保険負担金
            strPrintData(79) = .Rows(intWRow).Cells(44).Value.ToString().Trim() '公費負担額
            strPrintData(80) = .Rows(intWRow).Cells(45).Value.ToString().Trim() '調整額
            strPrintData(81) = .Rows(intWRow).Cells(46).Value.ToString().Trim() '請求額
            strPrintData(82) = .Rows(intWRow).Cells(43).Value.ToString().Trim() '消費税集計額

        End With

        ' 0 is returned on every path. An exception from a missing cell value is not caught here
        ' and goes to the caller.
        Return 0
	End Function
End Class
