Imports Xunit

''' <summary>
''' The CSV imports of the bank master and of shops with their accounts, called as
''' 銀行マスタ and 店舗情報 call them.
''' </summary>
Public Class CsvTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test gets its own temporary
    ''' file, and Dispose deletes it afterwards.
    ''' </summary>
    Private ReadOnly file As String = IO.Path.GetTempFileName()

    ''' <summary>
    ''' Each call overwrites the same file, so a second call within one test replaces what the first
    ''' wrote rather than appending to it.
    ''' </summary>
    Private Function Csv(ParamArray lines() As String) As String
        IO.File.WriteAllLines(file, lines)
        Return file
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub BankMasterReadsByHeaderOrByPosition()
        Dim ds As New 換金振込DataSet
        ' The header columns are in a shuffled order, so the lookup succeeds only if columns are
        ' matched by name; the codes "17" and "1" are expected back zero-padded as "0017" and
        ' "001", the full-width kana as half-width, and the quotes removed.
        ds.銀行マスタ.LoadCsv(Csv("支店名カナ,支店コード,銀行コード,銀行名カナ,銀行名,支店名",
                                   """しょうわ"",1,17,""ミズホ"",みずほ,昭和"))
        Dim byHeader = ds.銀行マスタ.FindBy銀行コード支店コード("0017", "001")
        Assert.Equal("ﾐｽﾞﾎ", byHeader.銀行名カナ)
        Assert.Equal("ｼｮｳﾜ", byHeader.支店名カナ)
        Assert.Equal("昭和", byHeader.支店名)

        ' With no header, the fields are taken by position, and " 20" with its leading space is
        ' still expected to be found as branch "020".
        ds.銀行マスタ.LoadCsv(Csv("5, 20,ミツビシ,ホンテン,三菱,本店"))
        Dim byPosition = ds.銀行マスタ.FindBy銀行コード支店コード("0005", "020")
        Assert.Equal("ﾐﾂﾋﾞｼ", byPosition.銀行名カナ)
        Assert.Equal("本店", byPosition.支店名)
    End Sub

    <Fact>
    Public Sub BankMasterDuplicatesAreSkippedOrStopTheRead()
        Dim ds As New 換金振込DataSet
        Dim path = Csv("17,1,ﾐｽﾞﾎ,ｱ,みずほ,あ", "17,1,ﾐｽﾞﾎ,ｲ,みずほ,い", "17,2,ﾐｽﾞﾎ,ｳ,みずほ,う")
        ' With skipping on, the second row repeats the key 17/1 and is dropped, so only ｱ and ｳ
        ' remain.
        ds.銀行マスタ.LoadCsv(path, True)
        Assert.Equal({"ｱ", "ｳ"}, ds.銀行マスタ.Select(Function(r) r.支店名カナ))

        Dim fresh As New 換金振込DataSet
        ' Without skipping, the read throws at the duplicate, and the row added before it stays,
        ' which gives a count of 1.
        Assert.Throws(Of System.Data.ConstraintException)(Sub() fresh.銀行マスタ.LoadCsv(path))
        Assert.Equal(1, fresh.銀行マスタ.Count)
    End Sub

    <Fact>
    Public Sub MissingFileThrowsBeforeAnyRowIsRead()
        Dim ds As New 換金振込DataSet
        Dim missing = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".csv")
        Assert.Throws(Of IO.FileNotFoundException)(Sub() ds.銀行マスタ.LoadCsv(missing))
        Assert.Throws(Of IO.FileNotFoundException)(Sub() ds.口座.LoadCsv(missing))
        Assert.Throws(Of IO.FileNotFoundException)(Sub() ds.店舗.LoadCsv(missing))
    End Sub

    <Fact>
    Public Sub ShopsAndTheirSharedAccountComeFromOneFile()
        Dim ds As New 換金振込DataSet
        Dim path = Csv("加盟店番号,店名,銀行コード,支店コード,種別,口座番号,口座名義",
                       "001,一号店,17,491,1,12345,""カ）ニッコウ""",
                       "002,二号店,17,491,1,12345,""カ）ニッコウ""")
        ' Both tables read the same file: accounts are read with skipping on, so the two shops'
        ' identical account becomes one row, and the shops then link to it.
        ds.口座.LoadCsv(path, True) : ds.店舗.LoadCsv(path, False)

        Dim account = Assert.Single(ds.口座)
        ' The account number is padded to 7 digits, and the full-width "カ）" comes out as
        ' half-width "ｶ)".
        Assert.Equal({"0017", "491", "0012345", "1", "ｶ)ﾆｯｺｳ"}, account.ItemArray)
        Assert.Equal({"001", "002"}, account.Get店舗Rows().Select(Function(r) r.加盟店番号))
        Assert.Equal("二号店", ds.店舗.FindBy加盟店番号("002").店名)
    End Sub

    <Fact>
    Public Sub ShopFileWithoutHeaderIsReadByPosition()
        Dim ds As New 換金振込DataSet
        ' The headerless line puts bank code, branch, type, number and holder at fields 8, 10, 11,
        ' 12 and 13.
        Dim path = Csv("010,十号店,,,,,,,5,,20,2,7654321,ﾏﾙﾉｳﾁ")
        ds.口座.LoadCsv(path, True) : ds.店舗.LoadCsv(path, False)

        Assert.Equal({"0005", "020", "7654321", "2", "ﾏﾙﾉｳﾁ"}, Assert.Single(ds.口座).ItemArray)
        Assert.Equal({"010", "十号店", "0005", "020", "7654321"}, Assert.Single(ds.店舗).ItemArray)
    End Sub

    <Fact>
    Public Sub RepeatedShopNumberIsSkippedOrStopsTheRead()
        Dim ds As New 換金振込DataSet
        Dim path = Csv("加盟店番号,店名,銀行コード,支店コード,口座番号", "001,一号店,17,491,1", "001,別店,17,491,1")
        ds.店舗.LoadCsv(path, True)
        Assert.Equal("一号店", Assert.Single(ds.店舗).店名)
        ' "001" is already loaded, so without skipping the very first row throws.
        Assert.Throws(Of System.Data.ConstraintException)(Sub() ds.店舗.LoadCsv(path, False))
    End Sub

End Class
