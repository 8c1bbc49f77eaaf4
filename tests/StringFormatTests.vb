Imports Xunit

Public Class StringFormatTests

    <Fact>
    Public Sub HolderNameKanaBecomesHalfWidth()
        Assert.Equal("ﾃｽﾄ ｶﾞｲｼﾔ", StringFormat.HankakuKatakanaToUpper(StringFormat.ToHarfKatakana("てすと　がいしゃ")))
    End Sub

End Class
