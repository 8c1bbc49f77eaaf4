Imports Xunit

''' <summary>
''' The header record from 委託者Settings and the data and trailer records from 振込データ, as
''' データ出力 writes them. The settings are read at their defaults: bank 0017, branch 491.
''' </summary>
Public Class TransferFileTests

    ''' <summary>
    ''' The only master row is the transferor's own branch, 0017/491, which the header looks up.
    ''' </summary>
    Private Shared Function BankMaster() As 換金振込DataSet.銀行マスタDataTable
        Dim ds As New 換金振込DataSet
        Dim b = ds.銀行マスタ.New銀行マスタRow
        b.銀行コード = "0017" : b.支店コード = "491" : b.銀行名カナ = "ﾐｽﾞﾎ" : b.支店名カナ = "ｼｮｳﾜ"
        ds.銀行マスタ.Add銀行マスタRow(b)
        Return ds.銀行マスタ
    End Function

    <Fact>
    Public Sub HeaderRecordHoldsTheTransferorAndItsBranch()
        Dim s = 委託者Settings.Default
        ' The date enters the header as month and day, so 12/15 appears as "1215" at offset 54.
        Dim header = s.Build全銀協フォーマットHeader(BankMaster(), #12/15/2026#)

        Assert.Equal(120, header.Length)
        Assert.Equal("1210", header.Substring(0, 4))
        Assert.Equal(s.委託者コード.PadLeft(10, "0"c), header.Substring(4, 10))
        Assert.Equal(s.口座名義人.PadRight(40), header.Substring(14, 40))
        Assert.Equal("1215", header.Substring(54, 4))
        ' Bank and branch kana are each padded to 15, and the small ｮ in the master comes out as
        ' ﾖ.
        Assert.Equal("0017" & "ﾐｽﾞﾎ".PadRight(15) & "491" & "ｼﾖｳﾜ".PadRight(15), header.Substring(58, 37))
        Assert.Equal(s.口座種別 & s.口座番号.PadLeft(7, "0"c) & Space(17), header.Substring(95))
    End Sub

    <Fact>
    Public Sub HeaderFailsWhenTheMasterLacksTheTransferorsBranch()
        Dim master = BankMaster()
        ' Deleting an Added row removes it outright, which leaves the master empty, so the branch
        ' lookup has nothing to find.
        master.Rows(0).Delete()
        Assert.ThrowsAny(Of Exception)(Function() 委託者Settings.Default.Build全銀協フォーマットHeader(master, Today))
    End Sub

    <Fact>
    Public Sub DataRecordsAndTrailerCarryEachAccountAndTheTotal()
        Dim ds As New 換金振込DataSet
        ds.振込データ.Add振込データRow("0005", "001", "ﾐﾂﾋﾞｼﾕｰｴﾌｼﾞｪｲ", "ﾎﾝﾃﾝ", "12345", "1", "ﾆｯｺｳ ｼｮｳｼﾞ", 4500)
        ds.振込データ.Add振込データRow("0009", "123", "ﾐﾂｲｽﾐﾄﾓｷﾞﾝｺｳﾉﾄｳｷｮｳ", "ﾏﾙﾉｳﾁ", "7654321", "2", New String("ｱ"c, 35), 1234567890)

        Dim lines = ds.振込データ.Build全銀協フォーマットBody().ToList()

        Assert.Equal(3, lines.Count)
        Assert.All(lines, Sub(l) Assert.Equal(120, l.Length))
        Dim first = lines(0)
        ' The small ｪ is expected as ｴ, and four spaces follow the branch name.
        Assert.Equal("2" & "0005" & "ﾐﾂﾋﾞｼﾕｰｴﾌｼﾞｴｲ".PadRight(15) & "001" & "ﾎﾝﾃﾝ".PadRight(15) & Space(4), first.Substring(0, 42))
        Assert.Equal("1" & "0012345" & "ﾆﾂｺｳ ｼﾖｳｼﾞ".PadRight(30) & "0000004500", first.Substring(42, 48))
        Assert.Equal(Space(30), first.Substring(90))
        ' Names longer than their field are cut to it.
        Assert.Equal("ﾐﾂｲｽﾐﾄﾓｷﾞﾝｺｳﾉﾄｳ", lines(1).Substring(5, 15))
        Assert.Equal("2" & "7654321" & New String("ｱ"c, 30) & "1234567890", lines(1).Substring(42, 48))
        ' The trailer is "8", a 6-digit count of 2, and the total 4500 + 1234567890 = 1234572390
        ' in 12 digits, followed by 101 spaces to fill 120 characters.
        Assert.Equal("8" & "000002" & "001234572390" & Space(101), lines(2))
    End Sub

End Class
