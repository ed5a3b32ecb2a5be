''' <summary>
''' Shared routines: the program's folder and INI file, the ORCA connection and its settings, the
''' start log, date and number conversions, the printer list and the check for a newer version.
''' </summary>
Module basNetKyoutu7
    Public strORCAIPAddress As String = ""
    Public intORCAKanjyaKeta As Integer = 0
    Public strORCA_DBID As String = ""
    Public strORCA_DBPass As String = ""

    Public strStartUpCommand As String = ""

    ' 試用・登録ダイアログ(frmKariPass7)へ渡す値と、その結果
    Public intFreeDay As Integer = 0
    Public strProductID1 As String = ""
    Public strProductID2 As String = ""
    Public intPassHoushiki As Integer = 0
    Public strMemberHP As String = ""
    ''' <summary>1: registered, 0: in trial, -1: quit or trial over.</summary>
    Public intUserComplet As Integer = -1

    Public strNpgsqlConnection As String = ""
    Public NpgsqlConn As Npgsql.NpgsqlConnection
    Public NpgsqlConn2 As Npgsql.NpgsqlConnection
    Public NpgsqlCmd As Npgsql.NpgsqlCommand
    Public NpgsqlCmd2 As Npgsql.NpgsqlCommand
    Public NpgsqlDataRdr As Npgsql.NpgsqlDataReader
    Public NpgsqlConnOpen As Boolean
    Public intORCAKaCount As Integer = 0

    Public strUpdateURL As String = ""

    ' 元号: 名称、略号、開始日
    Private ReadOnly strEraName() As String = {"明治", "大正", "昭和", "平成", "令和"}
    Private ReadOnly strEraInitial() As String = {"M", "T", "S", "H", "R"}
    Private ReadOnly dtEraStart() As Date = {#9/8/1868#, #7/30/1912#, #12/25/1926#, #1/8/1989#, #5/1/2019#}

    Private ReadOnly IniEncoding As New System.Text.UTF8Encoding(False)

    ''' <summary>This program's assembly, whichever process loaded it.</summary>
    Friend ReadOnly AppInfo As New ApplicationServices.AssemblyInfo(GetType(basNetKyoutu7).Assembly)

    ''' <summary>The folder of the program's exe, with no trailing separator.</summary>
    Public Function Get_AppPath2() As String
        Return AppInfo.DirectoryPath
    End Function

    ''' <summary>The exe's name without extension.</summary>
    Public Function Get_AppExeName2() As String
        Return AppInfo.AssemblyName
    End Function

    Friend Function Get_IniFile() As String
        Return Get_AppPath2() & "\" & Get_AppExeName2() & ".ini"
    End Function

    ''' <summary>
    ''' Reads a key as Windows' GetPrivateProfileString does: the default when the file, section or
    ''' key is missing, the value cut to nSize - 1 characters, and the count copied as the result.
    ''' </summary>
    Public Function GetPrivateProfileString(lpAppName As String, lpKeyName As String, lpDefault As String, lpReturnedString As System.Text.StringBuilder, nSize As Integer, lpFileName As String) As Integer
        Dim lstLines As List(Of String) = Read_IniLines(lpFileName)
        Dim intInsert As Integer
        Dim intKey As Integer = Find_IniKey(lstLines, lpAppName, lpKeyName, intInsert)
        Dim strValue As String = lpDefault

        If intKey >= 0 Then
            strValue = lstLines(intKey).Substring(lstLines(intKey).IndexOf("="c) + 1).Trim()
        End If
        If strValue.Length > nSize - 1 Then strValue = strValue.Substring(0, nSize - 1)

        lpReturnedString.Length = 0
        lpReturnedString.Append(strValue)
        Return strValue.Length
    End Function

    ''' <summary>
    ''' Writes a key as Windows' WritePrivateProfileString does: the file, section or key is created,
    ''' or the key's value replaced, and the rest kept. Nonzero when written.
    ''' </summary>
    Public Function WritePrivateProfileString(lpAppName As String, lpKeyName As String, lpString As String, lpFileName As String) As Integer
        Dim lstLines As List(Of String) = Read_IniLines(lpFileName)
        Dim intInsert As Integer
        Dim intKey As Integer = Find_IniKey(lstLines, lpAppName, lpKeyName, intInsert)
        Dim strLine As String = lpKeyName & "=" & lpString

        If intKey >= 0 Then
            lstLines(intKey) = strLine
        ElseIf intInsert >= 0 Then
            lstLines.Insert(intInsert, strLine)
        Else
            lstLines.Add("[" & lpAppName & "]")
            lstLines.Add(strLine)
        End If

        Try
            System.IO.File.WriteAllLines(lpFileName, lstLines, IniEncoding)
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Private Function Read_IniLines(strFile As String) As List(Of String)
        If Not System.IO.File.Exists(strFile) Then Return New List(Of String)
        Return New List(Of String)(System.IO.File.ReadAllLines(strFile, IniEncoding))
    End Function

    ''' <summary>
    ''' The line of the key in the section, or -1. intInsert is the line after the section's last
    ''' entry, or -1 when there is no such section.
    ''' </summary>
    Private Function Find_IniKey(lstLines As List(Of String), strSection As String, strKey As String, ByRef intInsert As Integer) As Integer
        Dim blnInSection As Boolean = False
        intInsert = -1

        For i As Integer = 0 To lstLines.Count - 1
            Dim strLine As String = lstLines(i).Trim()
            If strLine.StartsWith("[") AndAlso strLine.EndsWith("]") Then
                blnInSection = String.Equals(strLine.Substring(1, strLine.Length - 2).Trim(), strSection, StringComparison.OrdinalIgnoreCase)
                If blnInSection Then intInsert = i + 1
            ElseIf blnInSection AndAlso strLine.Length > 0 Then
                intInsert = i + 1
                Dim intEq As Integer = strLine.IndexOf("="c)
                If intEq > 0 AndAlso String.Equals(strLine.Substring(0, intEq).Trim(), strKey, StringComparison.OrdinalIgnoreCase) Then
                    Return i
                End If
            End If
        Next
        Return -1
    End Function

    Friend Function Get_IniValue(strSection As String, strKey As String, strDefault As String) As String
        Dim sbTmp As New System.Text.StringBuilder(256)
        GetPrivateProfileString(strSection, strKey, strDefault, sbTmp, sbTmp.Capacity, Get_IniFile())
        Return sbTmp.ToString
    End Function

    Public Function Get_Sys_ORCA2() As Integer
        strORCAIPAddress = Get_IniValue("ORCA", "IPAddress", "")
        intORCAKanjyaKeta = CInt(Val(Get_IniValue("ORCA", "KanjyaKeta", "0")))
        strORCA_DBID = Get_IniValue("ORCA", "DBID", "")
        strORCA_DBPass = Get_IniValue("ORCA", "DBPass", "")
        Return 0
    End Function

    Public Function Put_Sys_ORCA2() As Integer
        Dim strIniFile As String = Get_IniFile()
        WritePrivateProfileString("ORCA", "IPAddress", strORCAIPAddress, strIniFile)
        WritePrivateProfileString("ORCA", "KanjyaKeta", intORCAKanjyaKeta.ToString, strIniFile)
        WritePrivateProfileString("ORCA", "DBID", strORCA_DBID, strIniFile)
        Return WritePrivateProfileString("ORCA", "DBPass", strORCA_DBPass, strIniFile)
    End Function

    ''' <summary>The start arguments, also kept in strStartUpCommand.</summary>
    Public Function Get_CommandLine() As String
        strStartUpCommand = String.Join(" ", Environment.GetCommandLineArgs().Skip(1))
        Return strStartUpCommand
    End Function

    ''' <summary>Appends a dated line to the log file beside the exe.</summary>
    Public Function Log_Write(strKind As String, strMessage As String) As Integer
        Try
            System.IO.File.AppendAllText(Get_AppPath2() & "\" & Get_AppExeName2() & ".log", Format(Now, "yyyy/MM/dd HH:mm:ss") & vbTab & strKind & vbTab & strMessage & vbCrLf, IniEncoding)
            Return 0
        Catch ex As Exception
            Return -1
        End Try
    End Function

    ''' <summary>ORCA's connection string: the database orca on port 5432 of the set server.</summary>
    Public Function Create_Connection_Npgsql() As String
        Dim csb As New Npgsql.NpgsqlConnectionStringBuilder With {
            .Host = strORCAIPAddress,
            .Port = Npgsql.NpgsqlConnection.DefaultPort,
            .Database = "orca",
            .Username = strORCA_DBID,
            .Password = strORCA_DBPass
        }
        Return csb.ConnectionString
    End Function

    ''' <summary>
    ''' Runs the SQL on the first connection and leaves its reader in NpgsqlDataRdr (intMode 1, the
    ''' only mode the program uses), closing a reader that is still open. Nothing and -1 on error.
    ''' </summary>
    Public Function Execute_QueryNpgSQL(strSQL As String, intMode As Integer) As Integer
        Try
            If NpgsqlDataRdr IsNot Nothing AndAlso Not NpgsqlDataRdr.IsClosed Then NpgsqlDataRdr.Close()
            NpgsqlDataRdr = Nothing
            NpgsqlCmd.Connection = NpgsqlConn
            NpgsqlCmd.CommandText = strSQL
            NpgsqlDataRdr = NpgsqlCmd.ExecuteReader()
            Return 0
        Catch ex As Exception
            MessageBox.Show(ex.Message, "SQLエラー", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return -1
        End Try
    End Function

    ''' <summary>Reads ORCA's list of departments (診療科) and returns how many there are.</summary>
    Public Function ORCA_Get_Ka_Data() As Integer
        NpgsqlCmd2.Connection = NpgsqlConn2
        NpgsqlCmd2.CommandText = "SELECT COUNT(*) FROM tbl_syskanri WHERE kanricd = @kanricd"
        NpgsqlCmd2.Parameters.Clear()
        NpgsqlCmd2.Parameters.AddWithValue("kanricd", "1005")
        Return CInt(NpgsqlCmd2.ExecuteScalar())
    End Function

    ''' <summary>The patient number as ORCA stores it, zero-padded to intORCAKanjyaKeta digits.</summary>
    Public Function Create_OrcaKanjyaCode(strCode As String) As String
        Return strCode.Trim().PadLeft(intORCAKanjyaKeta, "0"c)
    End Function

    ''' <summary>"yyyymmdd" to "yyyy/MM/dd"; anything else comes back as it is.</summary>
    Public Function Convert_ORCADate(strDate As String) As String
        If strDate.Length <> 8 Then Return strDate
        Return strDate.Substring(0, 4) & "/" & strDate.Substring(4, 2) & "/" & strDate.Substring(6, 2)
    End Function

    ''' <summary>"yyyymmdd" to the short Japanese-era form, such as S45.04.01.</summary>
    Public Function Convert_ORCADate_Wareki2(strDate As String) As String
        Dim dtDate As Date
        If Not Date.TryParseExact(strDate.Trim(), "yyyyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dtDate) Then Return strDate
        Return Convert_Date_Wareki(dtDate, 2)
    End Function

    ''' <summary>
    ''' The date in its Japanese era: intMode 1 gives 令和6年4月1日, intMode 2 gives R06.04.01.
    ''' </summary>
    Public Function Convert_Date_Wareki(dtDate As Date, intMode As Integer) As String
        Dim i As Integer = dtEraStart.Length - 1
        Do While i > 0 AndAlso dtDate.Date < dtEraStart(i)
            i -= 1
        Loop
        Dim intYear As Integer = dtDate.Year - dtEraStart(i).Year + 1

        If intMode = 2 Then
            Return strEraInitial(i) & intYear.ToString("00") & "." & dtDate.Month.ToString("00") & "." & dtDate.Day.ToString("00")
        End If
        Return strEraName(i) & intYear.ToString & "年" & dtDate.Month.ToString & "月" & dtDate.Day.ToString & "日"
    End Function

    Public Function Is_Numeric(strValue As String) As Boolean
        Return System.Text.RegularExpressions.Regex.IsMatch(strValue, "^[0-9]+$")
    End Function

    ''' <summary>Adds the names of the installed printers; returns how many the list holds.</summary>
    Public Function Add_PrinterName2WAKOComb(cmbPrinter As WakoComboBox7.WakoComboBox7) As Integer
        For Each strName As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            cmbPrinter.Items.Add(strName)
        Next
        Return cmbPrinter.Items.Count
    End Function

    ''' <summary>
    ''' True when the newer version is looked up on the web page, False for a folder: the INI's
    ''' [Update] Mode=Local picks the folder named by [Update] Folder.
    ''' </summary>
    Public Function Update_Mode_Web() As Boolean
        Return Not Get_IniValue("Update", "Mode", "Web").Equals("Local", StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>Checks the page at strUpdateURL for a newer version. intMode 1 is the menu's.</summary>
    Public Function Auto_Update7(intMode As Integer) As Integer
        Return Check_Update(Function()
                                Using wc As New System.Net.WebClient With {.Encoding = System.Text.Encoding.UTF8}
                                    Return wc.DownloadString(strUpdateURL)
                                End Using
                            End Function, strUpdateURL, intMode)
    End Function

    ''' <summary>Checks the page of the same name in the folder that the INI names.</summary>
    Public Function Auto_Update7_Local(intMode As Integer) As Integer
        Dim strFolder As String = Get_IniValue("Update", "Folder", "")
        Return Check_Update(Function() System.IO.File.ReadAllText(strFolder & "\" & Get_AppExeName2() & ".html", System.Text.Encoding.UTF8), strFolder, intMode)
    End Function

    ''' <summary>
    ''' Compares the "Version=x.y.z.w" of the page that readPage reads with the running program's:
    ''' 1 when newer (offering to open strOpen), 0 when not, -1 when there is no page or version.
    ''' </summary>
    Private Function Check_Update(readPage As Func(Of String), strOpen As String, intMode As Integer) As Integer
        Dim strPage As String
        Try
            strPage = readPage()
        Catch ex As Exception
            MessageBox.Show("バージョン情報を取得できませんでした。" & vbCrLf & ex.Message, "バージョンアップ確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return -1
        End Try

        Dim m As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(strPage, "Version\s*=\s*(\d+(\.\d+){1,3})")
        If Not m.Success Then
            MessageBox.Show("バージョン情報を読み取れませんでした。", "バージョンアップ確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return -1
        End If

        Dim verPage As New Version(m.Groups(1).Value)
        If verPage > AppInfo.Version Then
            If MessageBox.Show("新しいバージョン " & verPage.ToString & " があります。(現在 " & AppInfo.Version.ToString & ")" & vbCrLf & "開きますか？", "バージョンアップ確認", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                Process.Start(strOpen)
            End If
            Return 1
        End If

        If intMode = 1 Then
            MessageBox.Show("お使いのバージョン " & AppInfo.Version.ToString & " が最新です。", "バージョンアップ確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Return 0
    End Function
End Module
