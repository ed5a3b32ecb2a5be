''' <summary>
''' Drives the main window's search over the sample bills that the base constructor loads, then
''' reads the grid column by column. The first test checks what each cell shows. The second checks
''' how the patient filter, the data choice and the sort option narrow or reorder the rows,
''' including a search that comes after an empty result.
''' </summary>
Public Class SearchTests
    Inherits ProgramTest

    <Fact>
    Sub Search_fills_the_grid_with_the_period_s_inpatient_bills()
        ' Column 31's header is expected to show this Option setting's text.
        WritePrivateProfileString("Option", "Jihi1", "おむつ代", IniFile)
        Dim main = OpenMain()
        Search(main)

        Assert.Equal("検索結果  3件", Ui.Read(Function() main.GroupBox2.Text))
        Assert.Equal("おむつ代", Ui.Read(Function() main.dgvData.Columns(31).HeaderText))
        Assert.Equal({"00002", "00123", "00001"}, Column(main, 0))
        Assert.Equal({"伊藤 花子", "上野 次郎", "山田 太郎"}, Column(main, 1))
        Assert.Equal({"女", "男", "男"}, Column(main, 3))
        Assert.Equal({"S20.08.15", "H01.01.08", "S45.04.01"}, Column(main, 4))
        Assert.Equal({"退院請求", "入院請求", "入院請求"}, Column(main, 5))
        Assert.Equal({"後期高齢", "協会", "国保"}, Column(main, 7))
        Assert.Equal({"2026/11/10", "2026/11/01", "2026/11/01"}, Column(main, 8))
        Assert.Equal({"2026/11/20", "2026/11/30", "2026/11/30"}, Column(main, 9))
        ' 上野's bill has none of this charge and shows 0 rather than a blank.
        Assert.Equal({"2,200", "0", "1,100"}, Column(main, 31))
        Assert.Equal({"18,000", "26,100", "45,000"}, Column(main, 46))
        ' 伊藤 is sent to the contact address, the others to their home.
        Assert.Equal({"4600001", "0600001", "1000001"}, Column(main, 48))
        Assert.Equal({"愛知県名古屋市中区三の丸3-3", "北海道札幌市中央区北一条西4-4", "東京都千代田区千代田1-1"}, Column(main, 49))
        Assert.Equal({"伊藤 一郎", "上野 次郎", "山田 太郎"}, Column(main, 50))
        Assert.Equal({"A01", "412", "305"}, Column(main, 51))
    End Sub

    <Fact>
    Sub Patient_number_data_choice_and_order_narrow_or_order_the_rows_and_a_search_after_an_empty_one_works()
        Dim main = OpenMain()

        ' With the 5-digit setting, 123 finds the patient shown as 00123.
        Search(main, patient:="123")
        Assert.Equal({"00123"}, Column(main, 0))
        Search(main, data:="入院請求のみ")
        Assert.Equal({"00123", "00001"}, Column(main, 0))
        Search(main, data:="退院請求のみ")
        Assert.Equal({"00002"}, Column(main, 0))
        ' Ordering by patient number replaces the kana order of the earlier searches, where 00002
        ' came first.
        Search(main, byPatient:=True)
        Assert.Equal({"00001", "00002", "00123"}, Column(main, 0))

        ' An unmatched number gives zero rows, and the plain search after it must fill the grid
        ' again.
        Search(main, patient:="99999")
        Assert.Equal("検索結果  0件", Ui.Read(Function() main.GroupBox2.Text))
        Search(main)
        Assert.Equal(3, Column(main, 0).Count)

        ' A bill with no inpatient record has no room number: the row is listed with the room blank.
        Sql("DELETE FROM tbl_syunou_nyuin WHERE denpnum = 301")
        Search(main)
        Assert.Equal("検索結果  3件", Ui.Read(Function() main.GroupBox2.Text))
        ' Only the middle row loses its room, so bill 301 is 上野's.
        Assert.Equal({"A01", "", "305"}, Column(main, 51))
    End Sub
End Class
