''' <summary>
''' Holds the print settings as module-level globals and moves them to and from the "Option" section
''' of an INI file named after the executable, in the application's directory. Get_Sys loads the ten
''' names, the hospital details, the title, the account texts, the printer name and the 100
''' print-format entries, and it must run before any of these globals are relied on. Put_Sys writes
''' back everything except the print formats, and only Put_Sys_Format saves those.
''' Put_Sys_Format_First fills format slots 1 to 82 with fixed defaults and then saves all 100 slots
''' through Put_Sys_Format.
''' </summary>
Module basORCA_NyuinSeikyu_Print
    ''' <summary>
    ''' Only indexes 1 to 10 are read and written, matching keys Jihi1 to Jihi10, so index 0 stays
    ''' Nothing.
    ''' </summary>
    Public strJihiName(10) As String
    Public strHospZip As String = ""
    Public strHospAdd As String = ""
    Public strHospName As String = ""
    Public strHospTel As String = ""
    Public strTitle As String = ""
    Public strKozaInfo As String = ""
    Public strKouzaFurikaeAnnai As String = ""
    Public strDefaultPrinterName As String = ""

    ''' <summary>
    ''' Returns the result of the last read, which is the PrintFormat100 lookup. A 0 therefore means
    ''' that one key is missing or empty, not that loading failed, and the earlier keys are not
    ''' checked.
    ''' </summary>
    Public Function Get_Sys() As Integer
        Get_Sys = 0
        Dim intRtn As Integer = 0
        Dim intChk As Integer = 0
        Dim sbTmp As New System.Text.StringBuilder
        Dim strIniFile As String
        Dim strDataDirectory As String
        Dim strKey As String = ""
        Dim strDefault As String = ""

        ' One 256-character buffer is reused for every key, and each GetPrivateProfileString call
        ' overwrites it. A stored value longer than 255 characters comes back truncated.
        sbTmp.Capacity = 256
        strDataDirectory = Get_AppPath2()
        ' Normalizes the directory so that both "C:\App" and "C:\App\" lead to the same INI file
        ' inside C:\App\.
        If strDataDirectory.EndsWith("\") = False Then
            strDataDirectory += "\"
        End If
        strIniFile = strDataDirectory & Get_AppExeName2() & ".ini"

        For intChk = 1 To 10
            strKey = "Jihi" & intChk.ToString
            ' A missing key falls back to a numbered default, so slot 3 reads as "自費3" instead of
            ' empty text.
            strDefault = "自費" & intChk.ToString
            intRtn = GetPrivateProfileString("Option", strKey, strDefault, sbTmp, sbTmp.Capacity, strIniFile)
            strJihiName(intChk) = sbTmp.ToString
        Next

        ' Each remaining key reads as empty text when it is absent, so a fresh install leaves
        ' these globals blank rather than failing.
        intRtn = GetPrivateProfileString("Option", "HospZip", "", sbTmp, sbTmp.Capacity, strIniFile)
        strHospZip = sbTmp.ToString
        intRtn = GetPrivateProfileString("Option", "HospAdd", "", sbTmp, sbTmp.Capacity, strIniFile)
        strHospAdd = sbTmp.ToString
        intRtn = GetPrivateProfileString("Option", "HospName", "", sbTmp, sbTmp.Capacity, strIniFile)
        strHospName = sbTmp.ToString
        intRtn = GetPrivateProfileString("Option", "HospTel", "", sbTmp, sbTmp.Capacity, strIniFile)
        strHospTel = sbTmp.ToString

        intRtn = GetPrivateProfileString("Option", "Title", "", sbTmp, sbTmp.Capacity, strIniFile)
        strTitle = sbTmp.ToString

        intRtn = GetPrivateProfileString("Option", "KozaInfo", "", sbTmp, sbTmp.Capacity, strIniFile)
        strKozaInfo = sbTmp.ToString
        intRtn = GetPrivateProfileString("Option", "FurikaeAnnai", "", sbTmp, sbTmp.Capacity, strIniFile)
        strKouzaFurikaeAnnai = sbTmp.ToString

        intRtn = GetPrivateProfileString("Option", "PrinterName", "", sbTmp, sbTmp.Capacity, strIniFile)
        strDefaultPrinterName = sbTmp.ToString


        For intChk = 1 To 100
            ' Keys are zero-padded to three digits, so slot 7 reads PrintFormat007 and slot 100
            ' reads PrintFormat100.
            strKey = "PrintFormat" & intChk.ToString("000")
            intRtn = GetPrivateProfileString("Option", strKey, "", sbTmp, sbTmp.Capacity, strIniFile)
            strPrintFormat(intChk) = sbTmp.ToString
        Next

        Get_Sys = intRtn
    End Function

    ''' <summary>
    ''' Saves every global that Get_Sys loads except strPrintFormat. The return value comes from the
    ''' final PrinterName write, which is nonzero when that write succeeded, and failures in earlier
    ''' writes are not reported.
    ''' </summary>
    Public Function Put_Sys() As Integer
        Put_Sys = 0
        Dim intRtn As Integer = 0
        Dim intChk As Integer = 0

        Dim strIniFile As String
        Dim strDataDirectory As String
        Dim strKey As String = ""

        strDataDirectory = Get_AppPath2()
        If strDataDirectory.EndsWith("\") = False Then
            strDataDirectory += "\"
        End If
        strIniFile = strDataDirectory & Get_AppExeName2() & ".ini"

        For intChk = 1 To 10
            strKey = "Jihi" & intChk.ToString
            ' WritePrivateProfileString creates the file, section or key when needed and replaces
            ' any existing value.
            intRtn = WritePrivateProfileString("Option", strKey, strJihiName(intChk), strIniFile)
        Next

        intRtn = WritePrivateProfileString("Option", "HospZip", strHospZip, strIniFile)
        intRtn = WritePrivateProfileString("Option", "HospAdd", strHospAdd, strIniFile)
        intRtn = WritePrivateProfileString("Option", "HospName", strHospName, strIniFile)
        intRtn = WritePrivateProfileString("Option", "HospTel", strHospTel, strIniFile)

        intRtn = WritePrivateProfileString("Option", "Title", strTitle, strIniFile)

        intRtn = WritePrivateProfileString("Option", "KozaInfo", strKozaInfo, strIniFile)
        intRtn = WritePrivateProfileString("Option", "FurikaeAnnai", strKouzaFurikaeAnnai, strIniFile)

        intRtn = WritePrivateProfileString("Option", "PrinterName", strDefaultPrinterName, strIniFile)


        Put_Sys = intRtn
    End Function

    ''' <summary>
    ''' Must be called on its own after the formats change, because Put_Sys does not write them. All
    ''' 100 slots are written in order, starting from 1.
    ''' </summary>
    Public Function Put_Sys_Format() As Integer
        Put_Sys_Format = 0
        Dim intRtn As Integer = 0
        Dim intChk As Integer = 0
        Dim strIniFile As String
        Dim strDataDirectory As String
        Dim strKey As String = ""

        strDataDirectory = Get_AppPath2()
        If strDataDirectory.EndsWith("\") = False Then
            strDataDirectory += "\"
        End If
        strIniFile = strDataDirectory & Get_AppExeName2() & ".ini"


        For intChk = 1 To 100
            strKey = "PrintFormat" & intChk.ToString("000")
            intRtn = WritePrivateProfileString("Option", strKey, strPrintFormat(intChk), strIniFile)
        Next

    End Function

    ''' <summary>
    ''' Resets slots 1 to 82 to fixed defaults. Slots 83 to 100 keep whatever Get_Sys or other code
    ''' left there, and they are saved along with the defaults.
    ''' </summary>
    Public Function Put_Sys_Format_First() As Integer
        Put_Sys_Format_First = 0
        strPrintFormat(1) = "AB1"
        strPrintFormat(2) = "AA2"
        strPrintFormat(3) = "S3"
        strPrintFormat(4) = "S4"
        strPrintFormat(5) = "S6"
        strPrintFormat(6) = "S8"
        strPrintFormat(7) = "C2"
        strPrintFormat(8) = "C4"
        strPrintFormat(9) = "C6"
        strPrintFormat(10) = "B10"
        strPrintFormat(11) = "F13"
        strPrintFormat(12) = "A16"
        strPrintFormat(13) = "F18"
        strPrintFormat(14) = "F21"
        strPrintFormat(15) = "V13"
        strPrintFormat(16) = "U17"
        strPrintFormat(17) = "X21"
        strPrintFormat(18) = "C23"
        strPrintFormat(19) = "K28"
        strPrintFormat(20) = "R28"
        strPrintFormat(21) = "K29"
        strPrintFormat(22) = "R29"
        strPrintFormat(23) = "K30"
        strPrintFormat(24) = "R30"
        strPrintFormat(25) = "K31"
        strPrintFormat(26) = "R31"
        strPrintFormat(27) = "K32"
        strPrintFormat(28) = "R32"
        strPrintFormat(29) = "K33"
        strPrintFormat(30) = "R33"
        strPrintFormat(31) = "K34"
        strPrintFormat(32) = "R34"
        strPrintFormat(33) = "K35"
        strPrintFormat(34) = "R35"
        strPrintFormat(35) = "K36"
        strPrintFormat(36) = "R36"
        strPrintFormat(37) = "K37"
        strPrintFormat(38) = "R37"
        strPrintFormat(39) = "K38"
        strPrintFormat(40) = "R38"
        strPrintFormat(41) = "K39"
        strPrintFormat(42) = "R39"
        strPrintFormat(43) = "K40"
        strPrintFormat(44) = "R40"
        strPrintFormat(45) = "K41"
        strPrintFormat(46) = "R41"
        strPrintFormat(47) = "K42"
        strPrintFormat(48) = "R42"
        strPrintFormat(49) = "K43"
        strPrintFormat(50) = "Y28"
        strPrintFormat(51) = "AG28"
        strPrintFormat(52) = "Y29"
        strPrintFormat(53) = "AG29"
        strPrintFormat(54) = "Y30"
        strPrintFormat(55) = "AG30"
        strPrintFormat(56) = "Y31"
        strPrintFormat(57) = "AG31"
        strPrintFormat(58) = "Y32"
        strPrintFormat(59) = "AG32"
        strPrintFormat(60) = "Y33"
        strPrintFormat(61) = "AG33"
        strPrintFormat(62) = "Y34"
        strPrintFormat(63) = "AG34"
        strPrintFormat(64) = "Y35"
        strPrintFormat(65) = "AG35"
        strPrintFormat(66) = "Y36"
        strPrintFormat(67) = "AG36"
        strPrintFormat(68) = "Y37"
        strPrintFormat(69) = "AG37"
        strPrintFormat(70) = "AG38"
        strPrintFormat(71) = "AG39"
        strPrintFormat(72) = "AG40"
        strPrintFormat(73) = "A46"
        strPrintFormat(74) = "J46"
        strPrintFormat(75) = "S46"
        strPrintFormat(76) = "AC46"
        strPrintFormat(77) = "A49"
        strPrintFormat(78) = "J49"
        strPrintFormat(79) = "S49"
        strPrintFormat(80) = "AC49"
        strPrintFormat(81) = "AC51"
        strPrintFormat(82) = "AC53"

        ' Delegating the save writes the defaults to the INI file at once, so the next Get_Sys
        ' reads them back.
        Put_Sys_Format_First = Put_Sys_Format()

    End Function

    Public strPrintData(100) As String
    ''' <summary>
    ''' Slot n corresponds to the INI key PrintFormat followed by n in three digits, and index 0 is
    ''' never read or written here.
    ''' </summary>
    Public strPrintFormat(100) As String
    Public intPrintRowStart As Integer = 0
    Public intPrintRowEnd As Integer = 0

End Module
