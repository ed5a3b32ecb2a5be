''' <summary>
''' Checks two helpers directly, without the program's windows: INI reading and writing through
''' GetPrivateProfileString and WritePrivateProfileString on a temp file of its own, and
''' Convert_Date_Wareki at each boundary between two eras.
''' </summary>
Public Class RuleTests
    <Fact>
    Sub Ini_gives_defaults_cuts_values_to_size_and_writes_keys_in_their_own_section_keeping_the_rest()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "orca_rule_test.ini")
        IO.File.Delete(file)
        Dim sb As New Text.StringBuilder(256)

        ' With the file deleted, the default comes back and the return value counts its
        ' characters: three for 既定値.
        Assert.Equal(3, GetPrivateProfileString("A", "Key", "既定値", sb, 256, file))
        Assert.Equal("既定値", sb.ToString)
        WritePrivateProfileString("A", "Key", "値1", file)
        WritePrivateProfileString("B", "Key", "other", file)
        WritePrivateProfileString("A", "Second", "値2", file)
        ' Section and key match without regard to case, so this overwrites A's Key in place, and
        ' the key is written back under the new spelling KEY.
        WritePrivateProfileString("a", "KEY", "値3", file)
        Assert.Equal({"[A]", "KEY=値3", "Second=値2", "[B]", "Key=other"}, IO.File.ReadAllLines(file))

        ' A size of 2 leaves room for one character and the terminator, so 値2 comes back cut to 値
        ' with a count of 1.
        Assert.Equal(1, GetPrivateProfileString("A", "second", "", sb, 2, file))
        Assert.Equal("値", sb.ToString)
        ' Second exists only in section A, so looking it up under B gives the empty default and 0.
        Assert.Equal(0, GetPrivateProfileString("B", "Second", "", sb, 256, file))
        Assert.Equal("", sb.ToString)
    End Sub

    <Fact>
    Sub Each_era_begins_on_its_own_first_day()
        ' Each pair holds an era's last day and the next era's first day, whose year starts again
        ' at 1.
        Assert.Equal("明治45年7月29日", Convert_Date_Wareki(#7/29/1912#, 1))
        Assert.Equal("大正1年7月30日", Convert_Date_Wareki(#7/30/1912#, 1))
        Assert.Equal("大正15年12月24日", Convert_Date_Wareki(#12/24/1926#, 1))
        Assert.Equal("昭和1年12月25日", Convert_Date_Wareki(#12/25/1926#, 1))
        Assert.Equal("昭和64年1月7日", Convert_Date_Wareki(#1/7/1989#, 1))
        Assert.Equal("平成1年1月8日", Convert_Date_Wareki(#1/8/1989#, 1))
        Assert.Equal("平成31年4月30日", Convert_Date_Wareki(#4/30/2019#, 1))
        Assert.Equal("令和1年5月1日", Convert_Date_Wareki(#5/1/2019#, 1))
    End Sub
End Class
